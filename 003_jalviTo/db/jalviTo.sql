-- jalviTo.sql: the schema of the program's own database, in T-SQL (the project's own schema, in
-- its plainest working form; no published schema of the product was used).
-- The catalog is jalviTo: frmLogin builds StringConection from My.Settings.jalviToConnectionString,
-- whose Initial Catalog is jalviTo (My/Settings.Designer.vb, app.config). A user cannot choose it.
-- The SQL Server stand-in (stubs/SqlServer) creates the database named by the Initial Catalog from
-- the script of the same name in this folder. The other databases the program connects to have
-- their own scripts here: ixdaToRALNEZO_CFDi.sql (StringConeccionIxdatoWEB, stamp purchases),
-- PedidosWEB.sql (StringConeccionPedidosWEB, web orders) and TAyServicios.sql
-- (StringConeccionTAyServicios, phone top-ups).
--
-- Contents, in order: the tables (with their identity keys and the defaults the inserts rely on),
-- the unique indexes whose names the forms look for in error messages, the dbo.fn* functions,
-- the stored procedures (start-up and look-ups, inserts that return the new id in an OUTPUT
-- parameter, then the reports and printouts), and the rows a new install starts with.
-- Every parameter of a procedure defaults to NULL, since callers pass different subsets; in the
-- report filters NULL, 0 and '' mean "all". Dates arrive as 'yyyyMMdd' text; a period ends at
-- 23:59:59 of its final day. A column no table holds is returned as a typed NULL.
-- Batches are separated by GO lines.

-- ===================================================================================
-- Tables and unique indexes
-- ===================================================================================

CREATE TABLE dbo.AjusteExistencias (
    idAjusteExistencia int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Cantidad decimal(18,6) NULL,
    ExistenciaFinal decimal(18,6) NULL,
    Fecha datetime NULL,
    idProducto int NULL,
    idUsuario int NULL,
    Observaciones varchar(max) NULL,
    Operacion int NULL
)
GO

CREATE TABLE dbo.Almacenes (
    idAlmacen int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Almacen varchar(250) NULL,
    Direccion varchar(250) NULL,
    idEmpresa int NULL
)
GO

CREATE TABLE dbo.Anticipos (
    idAnticipo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idCotizacion int NULL,
    idBanco int NULL,
    Fecha datetime NULL,
    Cantidad decimal(18,6) NULL,
    NumeroDocumento varchar(250) NULL,
    idUsuario int NULL,
    Observaciones varchar(max) NULL,
    idBancoOrigen int NULL,
    FechaCaptura datetime NULL DEFAULT GETDATE(),
    idFormaPago varchar(50) NULL
)
GO

CREATE TABLE dbo.Bancos (
    idBanco int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Banco varchar(250) NULL
)
GO

CREATE TABLE dbo.Billetes (
    idBillete int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    MilCantidad int NULL,
    MilTotal decimal(18,6) NULL,
    QuinientosCantidad int NULL,
    QuinientosTotal decimal(18,6) NULL,
    DoscientosCantidad int NULL,
    DoscientosTotal decimal(18,6) NULL,
    CienCantidad int NULL,
    CienTotal decimal(18,6) NULL,
    CincuentaCantidad int NULL,
    CincuentaTotal decimal(18,6) NULL,
    VeinteCantidad int NULL,
    VeinteTotal decimal(18,6) NULL,
    DiezCantidad int NULL,
    DiezTotal decimal(18,6) NULL,
    CincoCantidad int NULL,
    CincoTotal decimal(18,6) NULL,
    DosCantidad int NULL,
    DosTotal decimal(18,6) NULL,
    UnoCantidad int NULL,
    UnoTotal decimal(18,6) NULL,
    [50CtvCantidad] int NULL,
    [50CtvTotal] decimal(18,6) NULL,
    [20CtvCantidad] int NULL,
    [20CtvTotal] decimal(18,6) NULL,
    idUsuario int NULL,
    Fecha datetime NULL
)
GO

CREATE TABLE dbo.Canal (
    idCanal int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Canal varchar(250) NULL
)
GO

CREATE TABLE dbo.CatalogoServiciosRALNEZO (
    idCatalogoServiciosRALNEZO int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ServiciosRALNEZO varchar(250) NULL
)
GO

CREATE TABLE dbo.CatalogoTipoRelacion (
    ClaveTipoRelacion varchar(20) NOT NULL CONSTRAINT idx_CatalogoTipoRelacion PRIMARY KEY,
    TipoRelacion varchar(250) NULL
)
GO

CREATE TABLE dbo.CatalogoUsoCFDi (
    ClaveUsoCFDi varchar(20) NOT NULL CONSTRAINT idx_CatalogoUsoCFDi PRIMARY KEY,
    UsoCFDi varchar(250) NULL,
    PersonaMoral varchar(250) NULL
)
GO

CREATE TABLE dbo.CategoriaClienteObservaciones (
    idCategoriaClienteObservaciones int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Categoria varchar(250) NULL,
    DescripcionCategoria varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.checador (
    idChecador int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idUsuario int NULL,
    tipooperacion varchar(250) NULL,
    Fecha datetime NULL
)
GO

CREATE TABLE dbo.ChequesTransito (
    idChequeTransito int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idCuentaBanco int NULL,
    NumeroCheque varchar(250) NULL,
    Cobrado int NULL DEFAULT 0,
    NombreBeneficiario varchar(250) NULL,
    RFCBeneficiario varchar(250) NULL,
    Fecha datetime NULL,
    Importe decimal(18,6) NULL,
    FechaCobro datetime NULL
)
GO

CREATE TABLE dbo.ClaveProdServ (
    idClaveProdServ int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClaveProdServ varchar(250) NULL,
    DescripcionClaveProdServ varchar(250) NULL
)
GO

CREATE TABLE dbo.Cliente (
    idCliente int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nombre varchar(250) NULL,
    RFC varchar(50) NULL,
    idEmpresa int NULL,
    idComisionista int NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    Referencia varchar(250) NULL,
    email varchar(250) NULL,
    CodigoCliente varchar(250) NULL,
    Telefonos varchar(250) NULL,
    Calle varchar(250) NULL,
    Colonia varchar(250) NULL,
    Foto varbinary(max) NULL,
    Municipio varchar(250) NULL,
    CodigoPostal varchar(250) NULL,
    Contacto varchar(250) NULL,
    Estado varchar(250) NULL,
    idComisionista2 int NULL,
    Localidad varchar(250) NULL,
    NumeroExterior varchar(250) NULL,
    NumeroInterior varchar(250) NULL,
    Pais varchar(250) NULL,
    SistemaEscritorio varchar(250) NULL,
    SistemaWeb varchar(250) NULL,
    FechaProximoPago datetime NULL,
    FechaRegistro datetime NULL DEFAULT GETDATE(),
    NumCtaPago varchar(250) NULL,
    isMayorista int NULL,
    Saldo decimal(18,6) NULL,
    LimiteCredito decimal(18,6) NULL,
    PorcentajeDescuento decimal(18,6) NULL,
    ClaveEstado varchar(250) NULL,
    ClavePais varchar(250) NULL,
    idFormaPago varchar(50) NULL,
    idMetodoPago varchar(50) NULL,
    idCondicionesPago int NULL,
    usoCFDi varchar(50) NULL,
    idCanal int NULL,
    idGiroComercial int NULL,
    DiasCredito int NULL,
    PaginaWeb varchar(250) NULL,
    idUsuario int NULL,
    idCategoriaCliente int NULL,
    CURP varchar(50) NULL,
    CuentaContable varchar(250) NULL,
    DireccionEntrega varchar(250) NULL,
    FechaAlta datetime NULL,
    FechaNacimiento datetime NULL,
    NumRegIdTrib varchar(250) NULL,
    PublicoGeneral int NULL,
    SistemaGestion varchar(250) NULL,
    SistemaPtoVenta varchar(250) NULL,
    SyberiaCloud varchar(250) NULL,
    idPoliza int NULL,
    ObservacionesCliente varchar(250) NULL
)
GO

CREATE TABLE dbo.ClienteObservaciones (
    idClienteObservaciones int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Fecha datetime NULL,
    idCliente int NULL,
    idCategoriaClienteObservaciones int NULL,
    idUsuario int NULL,
    Observaciones varchar(max) NULL,
    idEmpresa int NULL
)
GO

CREATE TABLE dbo.CobranzaBitacora (
    idCobranzaBitacora int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    idUsuario int NULL,
    Observaciones varchar(max) NULL,
    Fecha datetime NULL
)
GO

CREATE TABLE dbo.Cobros (
    idCobro int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    idNotaVenta int NULL,
    idBanco int NULL,
    Fecha datetime NULL,
    Cantidad decimal(18,6) NULL,
    NumeroDocumento varchar(250) NULL,
    idUsuario int NULL,
    Observaciones varchar(max) NULL,
    idBancoOrigen int NULL,
    FechaCaptura datetime NULL DEFAULT GETDATE(),
    idCuentaBanco int NULL,
    Verificado bit NULL DEFAULT 0,
    idComplementoPago int NULL,
    RutaComprobante varchar(250) NULL,
    idCobrador int NULL,
    idFormaPago varchar(50) NULL,
    idTipoOperacion int NULL,
    idFacturaMasiva int NULL
)
GO

CREATE TABLE dbo.Colores (
    idColor int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Color varchar(250) NULL
)
GO

CREATE TABLE dbo.Comisionista (
    idComisionista int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    CodigoComisionista varchar(250) NULL,
    Nombre varchar(250) NULL,
    Telefonos varchar(250) NULL,
    eMail varchar(250) NULL,
    Porcentaje decimal(18,6) NULL,
    Direccion varchar(250) NULL,
    idUsuario int NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    idTipoComisionista int NULL,
    idBanco int NULL,
    NumeroCuenta varchar(250) NULL,
    CLABE varchar(250) NULL,
    Meta decimal(18,6) NULL,
    PorcientoPagoComisiones decimal(18,6) NULL,
    SueldoBase decimal(18,6) NULL,
    LiderUDN int NULL
)
GO

CREATE TABLE dbo.ComisionistaDocumentos (
    idComisionistaDocumento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idComisionista int NULL,
    idComisionistaTipoDocumento int NULL,
    idRevisado int NULL,
    Descripcion varchar(max) NULL,
    RutaDocumento varchar(250) NULL,
    Ruta varchar(250) NULL
)
GO

CREATE TABLE dbo.ComisionistaObservaciones (
    idComisionistaObservaciones int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idComisionista int NULL,
    Observaciones varchar(max) NULL,
    Fecha datetime NULL,
    idUsuario int NULL
)
GO

CREATE TABLE dbo.ComplementosSAT (
    idComplementoSAT int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ComplementoSAT varchar(250) NULL,
    NivelConcepto varchar(250) NULL
)
GO

CREATE TABLE dbo.Compras (
    idCompra int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Estatus varchar(1) NULL DEFAULT 'A',
    Fecha datetime NULL,
    idProveedor int NULL,
    folio varchar(50) NULL,
    idEmpresa int NULL,
    idTipoDocumento int NULL,
    idObra int NULL,
    Descuento decimal(18,6) NULL,
    FechaCancelacion datetime NULL,
    FechaVencimientoCredito datetime NULL,
    FolioCompra int NULL,
    FormaPago varchar(250) NULL,
    idAlmacen int NULL,
    idCondicionesPago int NULL,
    idMoneda int NULL,
    idTipoGasto int NULL,
    IEPS decimal(18,6) NULL,
    IVA decimal(18,6) NULL,
    MetodoPago varchar(250) NULL,
    Observaciones varchar(max) NULL,
    PorcientoUtilidad int NULL,
    RutaPDF varchar(250) NULL,
    RutaXML varchar(250) NULL,
    SubTotal decimal(18,6) NULL,
    Total decimal(18,6) NULL,
    idUsuario int NULL
)
GO

CREATE TABLE dbo.ComprasDetalle (
    idCompraDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL,
    ImporteCompra decimal(18,6) NULL,
    idCompra int NULL,
    ObservacionesComprasDetalle varchar(max) NULL,
    Cantidad decimal(18,6) NULL,
    DescuentoDetalle decimal(18,6) NULL,
    ExistenciaFinal decimal(18,6) NULL,
    idProductoSeries varchar(50) NULL,
    idProductoTallas varchar(50) NULL,
    IEPSDetalleCompra decimal(18,6) NULL,
    IvaDetalleCompra decimal(18,6) NULL,
    PorcientoUtilidad int NULL,
    PrecioCompra decimal(18,6) NULL
)
GO

CREATE TABLE dbo.CondicionesPago (
    idCondicionesPago int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CondicionesPago varchar(250) NULL
)
GO

CREATE TABLE dbo.ConsumoFinkok (
    idConsumoFinkok int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Anno int NULL,
    Cantidad decimal(18,6) NULL,
    Mes int NULL,
    RFC varchar(50) NULL
)
GO

CREATE TABLE dbo.CONTA_CatalogoCuentaContabilidad (
    idCuentaContable int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    CuentaContable varchar(250) NULL,
    Descripcion varchar(max) NULL,
    idTipoCuentaContable int NULL
)
GO

CREATE TABLE dbo.CONTA_Configuracion (
    idConfiguracion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    GraficaBancos varchar(50) NULL,
    ResumenEjecutivo varchar(50) NULL,
    CostoAlmacen varchar(50) NULL,
    CostoVendido varchar(50) NULL,
    ProductosDebajoMinimo varchar(50) NULL,
    MostrarCantidadTimbres varchar(50) NULL,
    ReporteMovimientoProductos varchar(50) NULL,
    ReportePagosRealizados varchar(50) NULL,
    ReporteCobrosRealizados varchar(50) NULL,
    ReporteFacturasEmitidas varchar(50) NULL,
    DecimalesCantidad varchar(50) NULL,
    DecimalesPrecio varchar(50) NULL,
    AplicaIVA varchar(50) NULL,
    ManejaSerie varchar(50) NULL,
    ProductosWEB varchar(50) NULL,
    PermiteVentaNegativos varchar(50) NULL,
    idFormaPagoDefault varchar(50) NULL,
    idMetodoPagoDefault varchar(50) NULL,
    idCondicionesPagoDefault varchar(50) NULL,
    ImprimeDetallePaquete varchar(50) NULL,
    SeleccionarFormatoGas varchar(50) NULL,
    CantidadCopiasTicketPedido varchar(50) NULL,
    CantidadCopiasTicket varchar(50) NULL,
    TieneNomina varchar(50) NULL,
    SNCF varchar(50) NULL,
    RedondeaPrecio varchar(50) NULL,
    TieneComplemento varchar(50) NULL,
    TieneAddenda varchar(50) NULL,
    TienePoliza varchar(50) NULL,
    idUsoCFDiDefault varchar(50) NULL,
    MostrarPreciosConImpuestos varchar(50) NULL,
    BusquedaPorCodigoBarras varchar(50) NULL,
    LeerXMLCompras varchar(50) NULL,
    CombosCliente varchar(50) NULL,
    PedidosPuntoVenta varchar(50) NULL,
    FolioPedidoPorUsuario varchar(50) NULL,
    DescuentoPorImporte varchar(50) NULL,
    idFormatoCFDi varchar(50) NULL,
    idFormatoTicket varchar(50) NULL,
    idFormatoEstimaciones varchar(50) NULL,
    idFormatoCotizaciones varchar(50) NULL,
    idFormatoRemision varchar(50) NULL,
    idFormatoCompra varchar(50) NULL,
    idFormatoNotaVenta varchar(50) NULL,
    ComisionesFacturaPagada varchar(50) NULL,
    DiasVigenciaPedido varchar(50) NULL,
    OtrosPreciosPorciento varchar(50) NULL,
    ComplementoPagoEnCobros varchar(50) NULL,
    DividirFacturas varchar(50) NULL,
    Premium varchar(50) NULL,
    ControlObras varchar(50) NULL,
    CostoPromedio varchar(50) NULL,
    MultiEmpresaCompartida varchar(50) NULL,
    esTransportista varchar(50) NULL,
    CantidadTickets varchar(50) NULL,
    ActivarEdicionPOS varchar(50) NULL,
    PuertoBascula varchar(50) NULL,
    VentasDebajoCosto varchar(50) NULL,
    PonerMotivoDescuento varchar(50) NULL,
    ImprimirSurtido varchar(50) NULL,
    ModuloVehicular varchar(50) NULL,
    SumarProductosIguales varchar(50) NULL,
    ModuloRestaurante varchar(50) NULL,
    PorcientoComisionTC varchar(50) NULL,
    FacturarNotasVenta varchar(50) NULL,
    LimiteEfectivoCaja varchar(50) NULL,
    EliminaImpuestosFacturaGlobal varchar(50) NULL,
    EliminaPartePaquete varchar(50) NULL,
    ListarProductosClientes varchar(50) NULL,
    MostrarTara varchar(50) NULL,
    ModificarCosto varchar(50) NULL,
    ConectaInternet varchar(50) NULL,
    AutoFactura varchar(50) NULL,
    PermiteExportarCambioPrecios varchar(50) NULL,
    BaseDatosNube varchar(50) NULL,
    ConvertiraPesos varchar(50) NULL,
    PrecioPorNumero varchar(50) NULL,
    CantidadCaracteresBusqueda varchar(50) NULL,
    CantidadLetrasIngles varchar(50) NULL,
    VendedorPorUsuario varchar(50) NULL,
    PorcentajeMoratorio varchar(50) NULL,
    PagoServicios varchar(50) NULL,
    ComisionServicio varchar(50) NULL,
    ComisionTiempoAire varchar(50) NULL,
    VentaPrecioCeros varchar(50) NULL,
    HuellaDigital varchar(50) NULL,
    GYM varchar(50) NULL
)
GO

CREATE TABLE dbo.CONTA_TiposCuentaContable (
    idTipoCuentaContable int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoCuentaContable varchar(250) NULL
)
GO

CREATE TABLE dbo.Cotizaciones (
    idCotizacion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    idEmpresa int NULL,
    ImporteIVA decimal(18,6) NULL,
    ImporteDescuento decimal(18,6) NULL,
    SubTotalAntesDescuento decimal(18,6) NULL,
    Costo decimal(18,6) NULL,
    idCliente int NULL,
    idMoneda int NULL,
    ImprimirClave int NULL,
    ImprimirModelo int NULL,
    NombreCliente varchar(250) NULL,
    Observaciones varchar(max) NULL,
    Total decimal(18,6) NULL,
    CantidadLetra varchar(250) NULL,
    ImporteIEPS decimal(18,6) NULL,
    NumeroCotizacion int NULL,
    DirectorioObra varchar(250) NULL,
    Fecha datetime NULL,
    FolioInternoPresupuesto varchar(250) NULL,
    idCanal int NULL,
    idProceso int NULL,
    idVendedor int NULL,
    PorcentajeDescuento decimal(18,6) NULL,
    RutaPDF varchar(250) NULL,
    idUsuario int NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    idProcesoTempladora int NULL,
    Facturado bit NULL DEFAULT 0
)
GO

CREATE TABLE dbo.CotizacionesDetalle (
    idCotizacionDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idCotizacion int NULL,
    idProducto int NULL,
    Cantidad decimal(18,6) NULL,
    DescuentoDetalle decimal(18,6) NULL,
    Exento int NULL,
    IEPSDetalle decimal(18,6) NULL,
    IvaDetalle decimal(18,6) NULL,
    ObservacionesDetalle varchar(max) NULL,
    PorcentajeDescuento decimal(18,6) NULL,
    PorcientoIEPS decimal(18,6) NULL,
    PorcientoIVA decimal(18,6) NULL,
    Precio decimal(18,6) NULL,
    PrecioFinal decimal(18,6) NULL,
    SubTotalConDescuentoDetalle decimal(18,6) NULL,
    SubTotalSinDescuentoDetalle decimal(18,6) NULL,
    TotalDetalle decimal(18,6) NULL,
    Costo decimal(18,6) NULL,
    AnchoCristal decimal(18,6) NULL,
    esServicioCristal smallint NULL,
    Lado1 decimal(18,6) NULL,
    Lado2 decimal(18,6) NULL,
    Lado3 decimal(18,6) NULL,
    Lado4 decimal(18,6) NULL,
    LargoCristal decimal(18,6) NULL
)
GO

CREATE TABLE dbo.CuentasBancos (
    idCuentaBanco int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    idBanco int NULL,
    NumeroCuenta varchar(250) NULL,
    Observaciones varchar(max) NULL,
    FechaApertura datetime NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    CuentaBanco varchar(250) NULL,
    Saldo decimal(18,6) NULL
)
GO

CREATE TABLE dbo.DentalOrdenTrabajo (
    idDentalOrdenTrabajo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    idCliente int NULL,
    NumeroOrdenTrabajo varchar(250) NULL,
    NombrePaciente varchar(250) NULL,
    EdadPaciente int NULL,
    SexoPaciente varchar(250) NULL,
    FechaInicio datetime NULL,
    TipoTrabajo varchar(250) NULL,
    NumeroUnidades int NULL,
    FechaPruebas datetime NULL,
    FechaTermino datetime NULL,
    HacerPruebaDe varchar(250) NULL,
    Observaciones varchar(max) NULL
)
GO

CREATE TABLE dbo.Doctores (
    idDoctor int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nombre varchar(250) NULL,
    Direccion varchar(250) NULL,
    Telefonos varchar(250) NULL,
    Cedula varchar(250) NULL
)
GO

CREATE TABLE dbo.Empleados (
    idEmpleado int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    NumeroEmpleado varchar(250) NULL,
    NombreEmpleado varchar(250) NULL,
    RFC varchar(50) NULL,
    Calle varchar(250) NULL,
    NumeroExterior varchar(250) NULL,
    NumeroInterior varchar(250) NULL,
    Colonia varchar(250) NULL,
    Localidad varchar(250) NULL,
    Municipio varchar(250) NULL,
    Estado varchar(250) NULL,
    Pais varchar(250) NULL,
    CodigoPostal varchar(250) NULL,
    CURP varchar(50) NULL,
    CLABE varchar(250) NULL,
    idTipoRegimen int NULL,
    NumSeguridadSocial varchar(250) NULL,
    idDepartamento int NULL,
    idBanco int NULL,
    FechaInicioRelLaboral datetime NULL,
    Puesto varchar(250) NULL,
    idTipoContrato int NULL,
    idTipoJornada int NULL,
    idRiesgoPuesto int NULL,
    SalarioBaseCotApor decimal(18,6) NULL,
    SalarioDiarioIntegrado decimal(18,6) NULL,
    eMail varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    idPlantillaRecibo int NULL,
    ClavePais varchar(250) NULL,
    ClaveEstado varchar(250) NULL,
    Sindicalizado varchar(10) NULL,
    ClaveEntFed varchar(250) NULL,
    RegistroPatronal varchar(250) NULL,
    RfcPatronOrigen varchar(250) NULL
)
GO

CREATE TABLE dbo.Empresa (
    idEmpresa int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nombre varchar(250) NULL,
    Logo varchar(250) NULL,
    RFC varchar(50) NULL,
    Calle varchar(250) NULL,
    NumeroExterior varchar(250) NULL,
    NumeroInterior varchar(250) NULL,
    Colonia varchar(250) NULL,
    Localidad varchar(250) NULL,
    Referencia varchar(250) NULL,
    Municipio varchar(250) NULL,
    Estado varchar(250) NULL,
    Pais varchar(250) NULL,
    CodigoPostal varchar(250) NULL,
    RepresentanteLegal varchar(250) NULL,
    Telefonos varchar(250) NULL,
    eMail varchar(250) NULL,
    PaginaWeb varchar(250) NULL,
    Leyenda varchar(max) NULL,
    LeyendaCotizacion varchar(max) NULL,
    esGas int NULL,
    CuentaContablePoliza varchar(250) NULL,
    NombreCuentaContable varchar(250) NULL,
    RutaArchivos varchar(250) NULL,
    RutaArchivosNomina varchar(250) NULL,
    RegimenFiscal varchar(250) NULL,
    Alias varchar(250) NULL,
    idPAC int NULL,
    RegistroPatronal varchar(250) NULL,
    CURP varchar(50) NULL,
    Banco varchar(250) NULL,
    CuentaBanco varchar(250) NULL,
    CLABEBanco varchar(250) NULL,
    MensajeFactura varchar(max) NULL,
    MensajeProveedor varchar(max) NULL,
    LogoTipo varbinary(max) NULL,
    Empresa varchar(250) NULL,
    MostrarMensajeRespaldo varchar(250) NULL,
    esDEMO varchar(50) NULL DEFAULT 'DEMO',
    idSYBERIA varchar(20) NULL DEFAULT '0',
    esEscuela int NULL,
    EsPuntoVenta int NULL,
    Eliminar varchar(250) NULL,
    ClaveRegimenFiscal varchar(250) NULL,
    ClaveEstado varchar(250) NULL,
    ClavePais varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.EmpresaCertificado (
    idEmpresaCertificado int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    RutaCertificado varchar(250) NULL,
    RutaLlavePrivada varchar(250) NULL,
    VigenciaDesde datetime NULL,
    VigenciaHasta datetime NULL,
    AvisoVencimiento varchar(250) NULL,
    Serie varchar(50) NULL,
    Certificado varchar(max) NULL,
    LlavePrivada varchar(max) NULL,
    Contrasena varchar(250) NULL
)
GO

CREATE TABLE dbo.EmpresaExpedicion (
    idEmpresaExpedicion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    Calle varchar(250) NULL,
    NumeroExterior varchar(250) NULL,
    NumeroInterior varchar(250) NULL,
    Colonia varchar(250) NULL,
    Localidad varchar(250) NULL,
    Referencia varchar(250) NULL,
    Municipio varchar(250) NULL,
    Estado varchar(250) NULL,
    Pais varchar(250) NULL,
    CodigoPostal varchar(250) NULL
)
GO

CREATE TABLE dbo.EmpresaFolios (
    idEmpresaFolio int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    idTipoDocumento int NULL,
    Serie varchar(50) NULL,
    FolioInicial int NULL,
    idUsuarioUtiliza int NULL,
    UltimoFolioUsado int NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    UltimoFolioRetencion int NULL
)
GO

CREATE TABLE dbo.EmpresaFTP (
    idEmpresa int NOT NULL PRIMARY KEY,
    RutaFTP varchar(250) NULL,
    Usuario varchar(250) NULL,
    Contrasena varchar(250) NULL
)
GO

CREATE TABLE dbo.EmpresaImpuestos (
    idEmpresa int NOT NULL PRIMARY KEY,
    IVA decimal(18,6) NULL,
    RetencionISR decimal(18,6) NULL,
    RetencionIVA decimal(18,6) NULL,
    ISSH decimal(18,6) NULL,
    IMCD decimal(18,6) NULL
)
GO

CREATE TABLE dbo.EmpresaMail (
    idEmpresa int NOT NULL PRIMARY KEY,
    DireccionCorreo varchar(250) NULL,
    SMTPHost varchar(250) NULL,
    SMTPPort varchar(250) NULL,
    Usuario varchar(250) NULL,
    Contrasena varchar(250) NULL,
    HabilitarSSL int NULL,
    Mensaje varchar(max) NULL
)
GO

CREATE TABLE dbo.EmpresaRegistroPatronal (
    idEmpresaRegistroPatronal int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Descripcion varchar(max) NULL,
    RegistroPatronal varchar(250) NULL,
    idEmpresa int NULL
)
GO

CREATE TABLE dbo.EmpresaTimbres (
    idEmpresaTimbre int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    FechaCompra datetime NULL,
    AsignadosPor varchar(250) NULL,
    Aviso varchar(250) NULL,
    Comprados varbinary(max) NULL,
    Disponibles varbinary(max) NULL,
    Referencia varchar(250) NULL,
    Vigencia datetime NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.EntidadFederativa (
    ClaveEntidadFederativa varchar(20) NOT NULL CONSTRAINT idx_EntidadFederativa PRIMARY KEY,
    EntidadFederativa varchar(250) NULL
)
GO

CREATE TABLE dbo.Estados (
    idEstado int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Descripcion varchar(max) NULL,
    ClavePais varchar(250) NULL,
    ClaveEstado varchar(250) NULL,
    Estado varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturaComisionista (
    idFacturaComisionista int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idfactura int NULL,
    idComisionista int NULL,
    MontoOriginal decimal(18,6) NULL,
    MontoBase decimal(18,6) NULL,
    PorcentajeComision decimal(18,6) NULL,
    ImporteComision decimal(18,6) NULL,
    Comentarios varchar(max) NULL,
    idUsuario int NULL,
    Fecha datetime NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    Nivel varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturaMasiva (
    idFacturaMasiva int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    idTipoDocumento int NULL,
    idPlantillaFactura int NULL,
    Nombre varchar(250) NULL,
    Fecha datetime NULL
)
GO

CREATE TABLE dbo.FacturaMasivaDetalle (
    idFacturaMasivaDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFacturaMasiva int NULL,
    idCliente int NULL,
    idFactura int NULL,
    RutaXML varchar(250) NULL,
    UUID varchar(50) NULL,
    Codigo varchar(250) NULL,
    Folio varchar(50) NULL,
    Nombre varchar(250) NULL,
    RFC varchar(50) NULL,
    Serie varchar(50) NULL,
    Importe decimal(18,6) NULL
)
GO

CREATE TABLE dbo.Facturas (
    idFactura int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Fecha datetime NULL,
    idTipoDocumento int NULL,
    UUID varchar(50) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    Folio int NULL,
    idCliente int NULL,
    idEmpresa int NULL,
    Serie varchar(50) NULL,
    Total decimal(18,6) NULL,
    RutaXML varchar(250) NULL,
    Codigobarras varbinary(max) NULL,
    FechaCancelacion datetime NULL,
    DatosEnvio varchar(max) NULL,
    FechaTimbrado varchar(30) NULL,
    noCertificadoSAT varchar(250) NULL,
    RFC_PAC varchar(250) NULL,
    SelloSat varchar(max) NULL,
    idMoneda int NULL,
    SelloDigital varchar(max) NULL,
    CadenaOriginal varchar(max) NULL,
    idFormaPago varchar(50) NULL,
    idNotaVenta int NULL,
    idVendedor int NULL,
    MotivoCancelacion varchar(max) NULL,
    CadenaOriginalTFD varchar(max) NULL,
    SubTotalAntesDescuento decimal(18,6) NULL,
    FechaSAT datetime NULL,
    idMetodoPago varchar(50) NULL,
    idUsuarioCancela int NULL,
    ImporteDescuento decimal(18,6) NULL,
    ImporteIEPS decimal(18,6) NULL,
    ImporteISR decimal(18,6) NULL,
    ImporteIVA decimal(18,6) NULL,
    ImporteRetIVA decimal(18,6) NULL,
    PorcentajeDescuento decimal(18,6) NULL,
    TipoCambio decimal(18,6) NULL,
    AutoSiniestro varchar(250) NULL,
    facturado bit NULL DEFAULT 0,
    idCondicionesPago int NULL,
    idObra int NULL,
    ImporteIMCD decimal(18,6) NULL,
    ImporteISSH decimal(18,6) NULL,
    NumCtaPago varchar(250) NULL,
    Propina decimal(18,6) NULL,
    UsoCFDi varchar(50) NULL,
    AutoFactura int NULL,
    idProcesoTempladora int NULL,
    idUsuario int NULL,
    TotalLetras varchar(250) NULL,
    SerieCertificado varchar(250) NULL,
    SubTotalConDescuento decimal(18,6) NULL,
    idPAC int NULL,
    NotariaEscritura varchar(250) NULL,
    DescripcionRetencionUno varchar(250) NULL,
    ImporteRetencionUno decimal(18,6) NULL,
    DescripcionRetencionDos varchar(250) NULL,
    ImporteRetencionDos decimal(18,6) NULL,
    TasaRetencionUno decimal(18,6) NULL,
    TasaRetencionDos decimal(18,6) NULL,
    DescImpLocalTrasladado varchar(250) NULL,
    TipoComprobante varchar(250) NULL,
    idDevolucion int NULL,
    FolioAutoFactura varchar(250) NULL,
    TipoRelacion varchar(250) NULL,
    ObservacionesReceta varchar(max) NULL,
    RutaCertificado varchar(250) NULL,
    esFacturaGlobal bit NOT NULL DEFAULT 0
)
GO

CREATE TABLE dbo.FacturasAduanaDetalle (
    idFacturaAduanaDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Bultos int NULL,
    ConceptoCuatro varchar(250) NULL,
    ConceptoDos varchar(250) NULL,
    ConceptoTres varchar(250) NULL,
    ConceptoUno varchar(250) NULL,
    EmbarcadoPor varchar(250) NULL,
    Factura varchar(250) NULL,
    FechaPedimento datetime NULL,
    idFactura int NULL,
    ImporteCuatro decimal(18,6) NULL,
    ImporteDos decimal(18,6) NULL,
    ImporteTotal decimal(18,6) NULL,
    ImporteTres decimal(18,6) NULL,
    ImporteUno decimal(18,6) NULL,
    Mercancia varchar(250) NULL,
    Pedimento varchar(250) NULL,
    Peso decimal(18,6) NULL,
    Proveedor varchar(250) NULL,
    Remesa decimal(18,6) NULL,
    TipoOperacion varchar(250) NULL,
    Trafico varchar(250) NULL,
    TipoCambioPed decimal(18,6) NULL,
    GMasterGHouse varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturasCFDiRelacionados (
    idFacturaCFDiRelacionado int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    UUID varchar(50) NULL,
    Folio varchar(50) NULL,
    idFacturaRelacionada int NULL
)
GO

CREATE TABLE dbo.FacturasComplementoComercioExterior (
    idComplementoComercioExterior int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    MotivoTraslado varchar(250) NULL,
    ClaveDePedimento varchar(250) NULL,
    CertificadoOrigen int NULL,
    NumCertificadoOrigen varchar(250) NULL,
    NumeroExportadorConfiable varchar(250) NULL,
    Incoterm varchar(250) NULL,
    Subdivision int NULL,
    Observaciones varchar(max) NULL,
    TipoCambioUSD decimal(18,6) NULL,
    TotalUSD decimal(18,6) NULL,
    NumRegIdTribReceptor varchar(250) NULL,
    CalleReceptor varchar(250) NULL,
    EstadoReceptor varchar(250) NULL,
    PaisReceptor varchar(250) NULL,
    CodigoPostalReceptor varchar(250) NULL,
    ClaveMunicipioEmisor varchar(250) NULL DEFAULT '',
    ClaveColoniaEmisor varchar(250) NULL DEFAULT '',
    ClaveLocalidadEmisor varchar(250) NULL DEFAULT ''
)
GO

CREATE TABLE dbo.FacturasComplementoComercioExteriorDestinatario (
    idComplementoComercioExteriorDestinatario int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CalleDestinatario varchar(250) NULL,
    CodigoPostalDestinatario varchar(250) NULL,
    EstadoDestinatario varchar(250) NULL,
    NombreDestintario varchar(250) NULL,
    NumRegIdTribDestinatario varchar(250) NULL,
    PaisDestinatario varchar(250) NULL,
    idComplementoComercioExterior int NULL
)
GO

CREATE TABLE dbo.FacturasComplementoComercioExteriorMercancias (
    idComplementoComercioExteriorMercancias int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CantidadAduana decimal(18,3) NULL,
    FraccionArancelaria varchar(250) NULL,
    UnidadAduana varchar(250) NULL,
    ValorDolares decimal(18,3) NULL,
    ValorUnitarioAduana decimal(18,3) NULL,
    idComplementoComercioExterior int NULL,
    NoIdentificacion varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturasComplementoComercioExteriorPropietario (
    idComplementoComercioExteriorPropietario int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idComplementoComercioExterior int NULL,
    NumRegIdTribPropietario varchar(250) NULL,
    ResidenciaFiscalPropietario varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturasComplementoDivisas (
    idComplementoDivisas int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    TipoOperacion varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturasComplementoDonatarias (
    idComplementoDonatarias int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    fechaAutorizacion datetime NULL,
    leyenda varchar(max) NULL,
    NumeroAutorizacion varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturasComplementoINE (
    idComplementoINE int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idfactura int NULL,
    TipoProceso varchar(250) NULL,
    TipoComite varchar(250) NULL,
    idContabilidad int NULL,
    ClaveEntidad varchar(250) NULL,
    Ambito varchar(250) NULL,
    idContabilidadEntidad int NULL
)
GO

CREATE TABLE dbo.FacturasComplementoLeyendasFiscales (
    idComplementoLeyendasFiscales int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    DisposicionFiscal varchar(250) NULL,
    idFactura int NULL,
    Norma varchar(250) NULL,
    TextoLeyenda varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturasComplementoPagos (
    idComplementoPago int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    CadPago varchar(max) NULL,
    CertPago varchar(max) NULL,
    CtaBeneficiario varchar(250) NULL,
    CtaOrdenante varchar(250) NULL,
    FechaPago datetime NULL,
    idFormaPago varchar(50) NULL,
    Moneda varchar(250) NULL,
    Monto decimal(18,6) NULL,
    NomBancoOrdExt varchar(250) NULL,
    NumOperacion varchar(250) NULL,
    RfcEmisorCtaBen varchar(250) NULL,
    RfcEmisorCtaOrd varchar(250) NULL,
    SelloPago varchar(max) NULL,
    TipoCadenaPago varchar(250) NULL,
    TipoCambio decimal(18,6) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    FechaCancelacion datetime NULL
)
GO

CREATE TABLE dbo.FacturasComplementoPagosDetalle (
    idComplementoPagoDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idComplementoPago int NULL,
    idFacturaRelacionada int NULL,
    Folio varchar(50) NULL,
    idMetodoDePagoDR varchar(50) NULL,
    ImpPagado decimal(18,6) NULL,
    ImpSaldoAnt decimal(18,6) NULL,
    ImpSaldoInsoluto decimal(18,6) NULL,
    MonedaDR varchar(250) NULL,
    NumParcialidad int NULL,
    Serie varchar(50) NULL,
    TipoCambioDR decimal(18,6) NULL,
    UUID varchar(50) NULL
)
GO

CREATE TABLE dbo.FacturasComplementoServParcialesConst (
    idComplementoServParcialesConst int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idfactura int NULL,
    NumPerLicoAut varchar(250) NULL,
    Calle varchar(250) NULL,
    NoExterior varchar(250) NULL,
    NoInterior varchar(250) NULL,
    Colonia varchar(250) NULL,
    Localidad varchar(250) NULL,
    Referencia varchar(250) NULL,
    Municipio varchar(250) NULL,
    Estado varchar(250) NULL,
    CodigoPostal varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturasConstConceptos (
    idFacturaConstConcepto int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    IdentificadorConcepto varchar(250) NULL,
    Descripcion varchar(max) NULL,
    idEmpresa int NULL
)
GO

CREATE TABLE dbo.FacturasDetalle (
    idFacturaDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    idProducto int NULL,
    Cantidad decimal(18,6) NULL,
    ImporteIVA decimal(18,6) NULL,
    PrecioInicial decimal(18,6) NULL,
    IEPS decimal(18,6) NULL,
    PorcientoIVA decimal(18,6) NULL,
    TotalDetalle decimal(18,6) NULL,
    PorcientoIEPS decimal(18,6) NULL,
    DescuentoDetalle decimal(18,6) NULL,
    ISR decimal(18,6) NULL DEFAULT 0,
    RetIVA decimal(18,6) NULL DEFAULT 0,
    SubTotalConDescuentoDetalle decimal(18,6) NULL,
    PrecioFinal decimal(18,6) NULL,
    esPaquete int NULL,
    ISSH decimal(18,6) NULL,
    Observaciones varchar(max) NULL,
    PorcentajeDescuento decimal(18,6) NULL,
    SubTotalSinDescuentoDetalle decimal(18,6) NULL,
    IMCD decimal(18,6) NULL,
    Exento int NULL,
    ExistenciaFinal decimal(18,6) NULL,
    FactorExistencia decimal(18,6) NULL,
    IdentificadorProducto varchar(250) NULL,
    idProductoLotes varchar(50) NULL,
    idProductoSeries varchar(50) NULL,
    PorcientoISR decimal(18,6) NULL,
    PorcientoRetIVA decimal(18,6) NULL,
    autRVOE varchar(250) NULL,
    ComplementoPedimento varchar(250) NULL,
    CuentaPredial varchar(250) NULL,
    CURP varchar(50) NULL,
    DescImpLocalTrasladado varchar(250) NULL,
    nivelEducativo varchar(250) NULL,
    nombreAlumno varchar(250) NULL,
    ComplementoAduana varchar(250) NULL,
    ComplementoFechaPedimento varchar(250) NULL,
    DescripcionProducto varchar(250) NULL,
    FolioHolograma bigint NULL,
    idProductoTallas varchar(50) NULL,
    Placas varchar(250) NULL,
    PrecioCompra decimal(18,6) NULL,
    tara decimal(18,6) NULL,
    Devuelto int NULL DEFAULT 0,
    FechaFinalContrato datetime NULL,
    FechaInicialContrato datetime NULL
)
GO

CREATE TABLE dbo.FacturasDetalleReceta (
    idFacturaDetalleReceta int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Cantidad decimal(18,6) NULL,
    idDoctor int NULL,
    idFactura int NULL,
    idProducto int NULL,
    NumeroReceta varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturasNotaria_DatosAdquiriente (
    idDatosAdquiriente int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    RFC varchar(50) NULL,
    ApellidoMaterno varchar(250) NULL,
    ApellidoPaterno varchar(250) NULL,
    CURP varchar(50) NULL,
    Nombre varchar(250) NULL,
    Porcentaje decimal(18,6) NULL
)
GO

CREATE TABLE dbo.FacturasNotaria_DatosEnajenante (
    idDatosEnajenante int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    RFC varchar(50) NULL,
    ApellidoMaterno varchar(250) NULL,
    ApellidoPaterno varchar(250) NULL,
    CURP varchar(50) NULL,
    Nombre varchar(250) NULL,
    Porcentaje decimal(18,6) NULL
)
GO

CREATE TABLE dbo.FacturasNotaria_DatosOperacion (
    idDatosOperacion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    FechaInstNotarial datetime NULL,
    idFactura int NULL,
    IVA decimal(18,6) NULL,
    MontoOperacion decimal(18,6) NULL,
    NumInstrumentoNotarial int NULL,
    SubTotal decimal(18,6) NULL
)
GO

CREATE TABLE dbo.FacturasNotaria_DatosProvision (
    idFacturasNotaria_DatosProvision int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idDatosProvision int NULL,
    idFactura int NULL,
    Derecho_Reg_Pub_Propiedad decimal(18,6) NULL,
    Avaluos_Gastos decimal(18,6) NULL,
    Impuesto_Traslado_Dominio decimal(18,6) NULL,
    ISR decimal(18,6) NULL,
    IVA decimal(18,6) NULL,
    Total decimal(18,6) NULL
)
GO

CREATE TABLE dbo.FacturasNotaria_DescInmueble (
    idFacturasNotaria_DescInmueble int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idDescripcionInmueble int NULL,
    idFactura int NULL,
    ClaveInmueble varchar(250) NULL,
    Calle varchar(250) NULL,
    NoExterior varchar(250) NULL,
    NoInterior varchar(250) NULL,
    Colonia varchar(250) NULL,
    Localidad varchar(250) NULL,
    Referencia varchar(250) NULL,
    Municipio varchar(250) NULL,
    Estado varchar(250) NULL,
    Pais varchar(250) NULL,
    CodigoPostal varchar(250) NULL,
    idTipoInmueble int NULL
)
GO

CREATE TABLE dbo.FormaPago33 (
    ClaveFormaPago varchar(20) NOT NULL CONSTRAINT idx_FormaPago33 PRIMARY KEY,
    FormaPago varchar(250) NULL,
    idFormaPago varchar(50) NULL
)
GO

CREATE TABLE dbo.GiroComercial (
    idGiroComercial int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    GiroComercial varchar(250) NULL
)
GO

CREATE TABLE dbo.Hologramas (
    idHolograma int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    idProducto int NULL,
    FechaEntrada datetime NULL,
    FolioInicial int NULL,
    FolioFinal int NULL,
    UltimoFolioUsado int NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.HologramasDanados (
    idHologramaDanado int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idHolograma int NULL,
    FolioDanado bigint NULL,
    Observaciones varchar(max) NULL,
    FechaCaptura datetime NULL DEFAULT GETDATE()
)
GO

CREATE TABLE dbo.MetodoPago33 (
    ClaveMetodoPago varchar(20) NOT NULL CONSTRAINT idx_MetodoPago33 PRIMARY KEY,
    MetodoPago varchar(250) NULL
)
GO

CREATE TABLE dbo.Monedas (
    idMoneda int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Descripcion varchar(max) NULL,
    Abreviatura varchar(250) NULL,
    Moneda varchar(250) NULL
)
GO

CREATE TABLE dbo.MotivoDescuento (
    idMotivoDescuento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    MotivoDescuento varchar(250) NULL
)
GO

CREATE TABLE dbo.MovimientosCuentaBanco (
    idMovimientoCuentaBanco int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Fecha datetime NULL,
    idCuentaBanco int NULL,
    Observaciones varchar(max) NULL,
    Deposito decimal(18,6) NULL,
    Retiro decimal(18,6) NULL
)
GO

CREATE TRIGGER dbo.trMovimientosCuentaBancoSaldo ON dbo.MovimientosCuentaBanco AFTER INSERT
AS
BEGIN
    SET NOCOUNT ON
    -- The account's balance (CuentasBancos.Saldo) grows by each deposit and shrinks by each withdrawal (frmTransferenciasCuentasBanco fills one of the two).
    UPDATE CuentasBancos
       SET Saldo = ISNULL(Saldo,0) + (SELECT SUM(ISNULL(I.Deposito,0) - ISNULL(I.Retiro,0)) FROM inserted I WHERE I.idCuentaBanco = CuentasBancos.idCuentaBanco)
     WHERE idCuentaBanco IN (SELECT idCuentaBanco FROM inserted)
END
GO

CREATE TABLE dbo.MovimientosTimbres (
    idMovimientoTimbre int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Estatus varchar(1) NULL DEFAULT 'A',
    idEmpresaTimbre int NULL,
    idFactura int NULL,
    UUID varchar(50) NULL
)
GO

CREATE TABLE dbo.MovimientosTimbresNomina (
    idMovimientoTimbreNomina int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Estatus varchar(1) NULL DEFAULT 'A',
    UUID varchar(50) NULL,
    idNominaMovimiento int NULL,
    idEmpresaTimbre int NULL,
    idFactura int NULL
)
GO

CREATE TABLE dbo.nombrelistaprecios (
    idNombreListaPrecios int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Precio1 varchar(100) NULL,
    Precio10 varchar(100) NULL,
    Precio11 varchar(100) NULL,
    Precio12 varchar(100) NULL,
    Precio13 varchar(100) NULL,
    Precio14 varchar(100) NULL,
    Precio15 varchar(100) NULL,
    Precio16 varchar(100) NULL,
    Precio17 varchar(100) NULL,
    Precio18 varchar(100) NULL,
    Precio19 varchar(100) NULL,
    Precio2 varchar(100) NULL,
    Precio20 varchar(100) NULL,
    Precio3 varchar(100) NULL,
    Precio4 varchar(100) NULL,
    Precio5 varchar(100) NULL,
    Precio6 varchar(100) NULL,
    Precio7 varchar(100) NULL,
    Precio8 varchar(100) NULL,
    Precio9 varchar(100) NULL,
    idEmpresa int NULL
)
GO

CREATE TABLE dbo.NombrePestanaPuntoventa (
    idNombrePestanaPuntoventa int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    NombrePestanaPuntoventa varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA (
    idNomina int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    Descripcion varchar(max) NULL,
    NumDiasPagados decimal(18,6) NULL,
    FechaInicialPago datetime NULL,
    FechaFinalPago datetime NULL,
    FechaPago datetime NULL,
    idTipoNomina varchar(1) NULL,
    idPeriodicidadPago int NULL,
    idOrigenRecurso varchar(2) NULL,
    MontoRecursoPropio decimal(18,6) NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.NOMINA_Banco (
    idBanco int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClaveBanco varchar(250) NULL,
    Banco varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_Departamento (
    idDepartamento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    Departamento varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_DetalleEmpleados (
    idNominaDetalleEmpleados int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpleado int NULL,
    idNomina int NULL
)
GO

CREATE TABLE dbo.NOMINA_Movimientos (
    idNominaMovimiento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idNomina int NULL,
    UUID varchar(50) NULL,
    CadenaOriginalTFD varchar(max) NULL,
    codigobarras varbinary(max) NULL,
    Folio int NULL,
    idEmpleado int NULL,
    CadenaOriginal varchar(max) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    Fecha datetime NULL,
    FechaCancelacion datetime NULL,
    FechaTimbrado varchar(30) NULL,
    idEmpresa int NULL,
    NETO decimal(18,6) NULL,
    noCertificadoSAT varchar(250) NULL,
    RFC_PAC varchar(250) NULL,
    RutaXML varchar(250) NULL,
    SelloDigital varchar(max) NULL,
    SelloSat varchar(max) NULL,
    Serie varchar(50) NULL,
    TotalPercepciones decimal(18,6) NULL,
    TotalDeducciones decimal(18,6) NULL,
    TotalOtroPago decimal(18,6) NULL,
    TotalSueldos decimal(18,6) NULL,
    ISR decimal(18,6) NULL,
    Certificado varchar(max) NULL,
    SerieCertificado varchar(250) NULL,
    FechaSAT datetime NULL,
    TotalIncapacidad decimal(18,6) NULL,
    TotalHorasExtra decimal(18,6) NULL,
    TotalSeparacionIndemnizacion decimal(18,6) NULL,
    TotalJubilacionPensionRetiro decimal(18,6) NULL,
    TipoRelacion varchar(250) NULL,
    idPlantillaRecibo int NULL,
    Antiguedad varchar(250) NULL,
    RutaCertificado varchar(250) NULL,
    LlavePrivada varchar(max) NULL
)
GO

CREATE TABLE dbo.NOMINA_MovimientosCFDiRelacionados (
    idNominaMovimientoCFDiRelacionado int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idNominaMovimiento int NULL,
    UUID varchar(50) NULL,
    Folio varchar(50) NULL,
    idNominaMovimientoRelacionada int NULL
)
GO

CREATE TABLE dbo.NOMINA_MovimientosDeducciones (
    idNominaDeduccion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClaveDeduccion varchar(250) NULL,
    ConceptoDeduccion varchar(250) NULL,
    idNominaMovimiento int NULL,
    ImporteExentoDeduccion decimal(18,6) NULL,
    ImporteGravadoDeduccion decimal(18,6) NULL,
    TipoDeduccion varchar(250) NULL,
    ObservacionesDeduccion varchar(max) NULL
)
GO

CREATE TABLE dbo.NOMINA_MovimientosHorasExtras (
    idNominaHoraExtra int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idNominaMovimiento int NULL,
    Dias int NULL,
    HorasExtra int NULL,
    ImportePagadoHorasExtra decimal(18,6) NULL,
    TipoHoras varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_MovimientosIncapacidad (
    idNominaIncapacidad int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ConceptoIncapacidad varchar(250) NULL,
    DescuentoIncapacidad decimal(18,6) NULL,
    DiasIncapacidad decimal(18,6) NULL,
    idNominaMovimiento int NULL,
    TipoIncapacidad varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_MovimientosOtroPago (
    idNominaOtroPago int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idNominaMovimiento int NULL,
    ImporteOtroPago decimal(18,6) NULL,
    Anno int NULL,
    ClaveOtroPago varchar(250) NULL,
    ConceptoOtroPago varchar(250) NULL,
    RemanenteSalFav decimal(18,6) NULL,
    SaldoAFavor decimal(18,6) NULL,
    SubsidioCausado decimal(18,6) NULL,
    TipoOtroPago varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_MovimientosPercepciones (
    idNominaPercepcion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idNominaMovimiento int NULL,
    TipoPercepcion varchar(250) NULL,
    ClavePercepcion varchar(250) NULL,
    ConceptoPercepcion varchar(250) NULL,
    ImporteGravadoPercepcion decimal(18,6) NULL,
    ImporteExentoPercepcion decimal(18,6) NULL,
    ObservacionesPercepcion varchar(max) NULL,
    ValorMercado decimal(18,6) NULL,
    PrecioAlOtorgarse decimal(18,6) NULL,
    TotalPagado decimal(18,6) NULL,
    NumAnosServicio decimal(18,6) NULL,
    UltimoSueldoMensOrd decimal(18,6) NULL,
    IngresoAcumulable decimal(18,6) NULL,
    IngresoNoAcumulable decimal(18,6) NULL,
    MontoDiario decimal(18,6) NULL,
    TotalUnaExhibicion decimal(18,6) NULL,
    TotalParcialidad decimal(18,6) NULL,
    IngresoAcumulablePension decimal(18,6) NULL,
    IngresoNoAcumulablePension decimal(18,6) NULL
)
GO

CREATE TABLE dbo.NOMINA_MovimientosSubcontratacion (
    idSubcontratacion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idNominaMovimiento int NULL,
    PorcentajeTiempo decimal(18,6) NULL,
    RFCLabora varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_PeriodicidadPago (
    idPeriodicidadPago int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PeriodicidadPago varchar(250) NULL,
    ClavePeriodicidadPago varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_PlantillaReciboDeduccion (
    idPlantillaReciboDeduccion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idPlantillaRecibo int NULL,
    ClaveDeduccion varchar(250) NULL,
    ConceptoDeduccion varchar(250) NULL,
    ImporteExentoDeduccion decimal(18,6) NULL,
    ImporteGravadoDeduccion decimal(18,6) NULL,
    TipoDeduccion varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_PlantillaReciboOtroPago (
    idPlantillaReciboOtroPago int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idPlantillaRecibo int NULL,
    Anno int NULL,
    ClaveOtroPago varchar(250) NULL,
    ConceptoOtroPago varchar(250) NULL,
    ImporteOtroPago decimal(18,6) NULL,
    RemanenteSalFav decimal(18,6) NULL,
    SaldoAFavor decimal(18,6) NULL,
    SubsidioCausado decimal(18,6) NULL,
    TipoOtroPago varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_PlantillaReciboPercepcion (
    idPlantillaReciboPercepcion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idPlantillaRecibo int NULL,
    ClavePercepcion varchar(250) NULL,
    ConceptoPercepcion varchar(250) NULL,
    ImporteExentoPercepcion decimal(18,6) NULL,
    ImporteGravadoPercepcion decimal(18,6) NULL,
    TipoPercepcion varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_PlantillaRecibos (
    idPlantillaRecibo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    NombrePlantilla varchar(250) NULL,
    idEmpresa int NULL
)
GO

CREATE TABLE dbo.NOMINA_RiesgoPuesto (
    idRiesgoPuesto int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClaveRiesgoPuesto varchar(250) NULL,
    RiesgoPuesto varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_TipoContrato (
    idTipoContrato int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClaveTipoContrato varchar(250) NULL,
    TipoContrato varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_TipoDeduccion (
    idTipoDeduccion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClaveTipoDeduccion varchar(250) NULL,
    ClaveDeduccion varchar(250) NULL,
    TipoDeduccion varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_TipoIncapacidad (
    idTipoIncapacidad int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClaveTipoIncapacidad varchar(250) NULL,
    TipoIncapacidad varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_TipoJornada (
    idTipoJornada int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoJornada varchar(250) NULL,
    ClaveTipoJornada varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_TipoOtroPago (
    idTipoOtroPago int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoOtroPago varchar(250) NULL,
    ClaveTipoOtroPago varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_TipoPercepcion (
    idTipoPercepcion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClaveTipoPercepcion varchar(250) NULL,
    ClavePercepcion varchar(250) NULL,
    TipoPercepcion varchar(250) NULL
)
GO

CREATE TABLE dbo.NOMINA_TipoRegimen (
    idTipoRegimen int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClaveTipoRegimen varchar(250) NULL,
    TipoRegimen varchar(250) NULL
)
GO

CREATE TABLE dbo.NOTARIA_DatosNotario (
    idDatosNotario int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    NumNotaria int NULL,
    EntidadFederativa varchar(250) NULL,
    Adscripcion varchar(250) NULL,
    CURP varchar(50) NULL,
    idEmpresa int NULL
)
GO

CREATE TABLE dbo.NOTARIA_TipoInmueble (
    idTipoInmueble int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ClaveTipoInmueble varchar(250) NULL,
    TipoInmueble varchar(250) NULL
)
GO

CREATE TABLE dbo.ObraDocumentos (
    idObraDocumento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idObra int NULL,
    idObraTipoDocumento int NULL,
    idObraTipoOtroDocumento int NULL,
    idRevisado int NULL,
    Descripcion varchar(max) NULL,
    RutaDocumento varchar(250) NULL,
    Ruta varchar(250) NULL
)
GO

CREATE TABLE dbo.ObraEmpleado (
    idObraEmpleado int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpleado int NULL,
    idObra int NULL
)
GO

CREATE TABLE dbo.ObraMateriales (
    idObraMateriales int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL,
    Precio decimal(18,6) NULL,
    idObra int NULL,
    Cantidad decimal(18,6) NULL
)
GO

CREATE TABLE dbo.ObraPresupuesto (
    idObraPresupuesto int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idObra int NULL,
    FechaPresupuesto datetime NULL,
    Presupuesto decimal(18,6) NULL
)
GO

CREATE TABLE dbo.Obras (
    idObra int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    Descripcion varchar(max) NULL,
    Calle varchar(250) NULL,
    NumeroExterior varchar(250) NULL,
    NumeroContrato varchar(250) NULL,
    NumeroInterior varchar(250) NULL,
    Colonia varchar(250) NULL,
    Localidad varchar(250) NULL,
    Municipio varchar(250) NULL,
    Estado varchar(250) NULL,
    Pais varchar(250) NULL,
    CodigoPostal varchar(250) NULL,
    Lugar varchar(250) NULL,
    LugarDos varchar(250) NULL,
    idTipoObra int NULL,
    idEmpleadoResponsable int NULL,
    FechaInicioContrato datetime NULL,
    FechaFinContrato datetime NULL,
    FechaInicioReal datetime NULL,
    FechaFinReal datetime NULL,
    idCliente int NULL,
    idPresupuesto int NULL,
    idProducto int NULL,
    Presupuesto decimal(18,6) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    Observaciones varchar(max) NULL,
    SubTotal decimal(18,6) NULL,
    CincoAlMillar decimal(18,6) NULL,
    Amortizacion decimal(18,6) NULL,
    IVA decimal(18,6) NULL,
    Total decimal(18,6) NULL,
    Anno int NULL
)
GO

CREATE TABLE dbo.ObrasGasto (
    idObraGasto int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Folio varchar(50) NULL,
    idObra int NULL,
    Fecha datetime NULL,
    idEmpleado int NULL,
    idEmpleadoResponsable int NULL,
    TipoDocumento varchar(250) NULL,
    idCliente int NULL,
    idEmpresa int NULL,
    Observaciones varchar(max) NULL,
    OrigenDinero varchar(250) NULL,
    Total decimal(18,6) NULL,
    TotalLetras varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    idUsuario int NULL
)
GO

CREATE TABLE dbo.ObrasGastoDetalle (
    idObraGastoDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idObraGasto int NULL,
    Importe decimal(18,6) NULL,
    Observaciones varchar(max) NULL,
    Descripcion varchar(max) NULL,
    Familia varchar(250) NULL,
    idProveedor int NULL,
    NumeroDocumento varchar(250) NULL,
    FechaDocumento datetime NULL,
    idBanco int NULL,
    idCuentaBanco int NULL,
    Identificador varchar(250) NULL,
    idFormaPago varchar(50) NULL,
    idProducto int NULL,
    idTipoDocumento int NULL,
    Modelo varchar(250) NULL
)
GO

CREATE TABLE dbo.ObraTipoDocumento (
    idObraTipoDocumento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ObraTipoDocumento varchar(250) NULL
)
GO

CREATE TABLE dbo.ObraTipoOtroDocumento (
    idObraTipoOtroDocumento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    ObraTipoOtroDocumento varchar(250) NULL
)
GO

CREATE TABLE dbo.ObservacionesProcesos (
    idObservacionesProceso int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    idUsuario int NULL,
    Observaciones varchar(max) NULL,
    Fecha datetime NULL
)
GO

CREATE TABLE dbo.OelleNixlucion (
    idOelleNixlucion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idObraMateriales int NULL,
    Fecha datetime NULL,
    Cantidad decimal(18,6) NULL,
    Observaciones varchar(max) NULL
)
GO

CREATE TABLE dbo.OperacionCaja (
    idOperacionCaja int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    Cambio decimal(18,6) NULL,
    Fecha datetime NULL,
    idCondicionesPago int NULL,
    idEmpresa int NULL,
    idFormaPago varchar(50) NULL,
    idMetodoPago varchar(50) NULL,
    idUsuario int NULL,
    Importe decimal(18,6) NULL,
    Moneda varchar(250) NULL,
    Multiplicador int NULL,
    NotaVenta varchar(250) NULL,
    Operacion varchar(250) NULL,
    Recibido decimal(18,6) NULL,
    RecibidoUSD decimal(18,6) NULL,
    TipoCambio decimal(18,6) NULL
)
GO

CREATE TABLE dbo.Pagos (
    idPago int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    cantidad decimal(18,6) NULL,
    idCompra int NULL,
    Verificado bit NULL DEFAULT 0,
    NumeroDocumento varchar(250) NULL,
    idBanco int NULL,
    idCuentaBanco int NULL,
    Fecha datetime NULL,
    FechaPago datetime NULL,
    idUsuario int NULL,
    Observaciones varchar(max) NULL,
    idFormaPago varchar(50) NULL,
    FechaCaptura datetime NULL DEFAULT GETDATE()
)
GO

CREATE TABLE dbo.PagosComisiones (
    idPagoComision int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFacturaComision int NULL,
    idTipoOperacion int NULL,
    NumeroDocumento varchar(250) NULL,
    Cantidad decimal(18,6) NULL,
    Fecha datetime NULL,
    idUsuario int NULL,
    idBanco int NULL,
    idCuentaBanco int NULL
)
GO

CREATE TABLE dbo.Paises (
    ClavePais varchar(20) NOT NULL CONSTRAINT idx_Paises PRIMARY KEY,
    Pais varchar(250) NULL
)
GO

CREATE TABLE dbo.PantillaFacturas (
    idPlantillaFactura int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    NombrePlantillaFactura varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    idFormaPago varchar(50) NULL,
    idMetodoPago varchar(50) NULL,
    idUsoCfdi varchar(50) NULL,
    idCondicionesPago int NULL
)
GO

CREATE TABLE dbo.Pedidos (
    idPedido int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    FechaPromesa datetime NULL,
    idAlmacen int NULL,
    idCompra int NULL,
    ImporteDescuento decimal(18,6) NULL,
    ImporteIEPS decimal(18,6) NULL,
    ImporteIVA decimal(18,6) NULL,
    NombreProveedor varchar(250) NULL,
    Observaciones varchar(max) NULL,
    PorcentajeDescuento decimal(18,6) NULL,
    SubTotal decimal(18,6) NULL,
    Total decimal(18,6) NULL,
    idEstatus int NULL,
    idEmpresa int NULL,
    idProveedor int NULL,
    NumeroPedido int NULL,
    Fecha datetime NULL,
    idUsuario int NULL,
    RutaPDF varchar(250) NULL
)
GO

CREATE TABLE dbo.PedidosCliente (
    idPedidoCliente int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    idEmpresa int NULL,
    idCliente int NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    ImporteDescuento decimal(18,6) NULL,
    ImporteIVA decimal(18,6) NULL,
    NombreCliente varchar(250) NULL,
    NumeroPedidoCliente int NULL,
    Observaciones varchar(max) NULL,
    PorcentajeDescuento decimal(18,6) NULL,
    SubTotalAntesDescuento decimal(18,6) NULL,
    CantidadLetra varchar(250) NULL,
    Fecha datetime NULL,
    ImporteIEPS decimal(18,6) NULL,
    RutaPDF varchar(250) NULL,
    idUsuario int NULL,
    idVendedor int NULL
)
GO

CREATE TABLE dbo.PedidosClienteDetalle (
    idPedidoClienteDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idPedidoCliente int NULL,
    idProducto int NULL,
    Cantidad decimal(18,6) NULL,
    DescuentoDetalle decimal(18,6) NULL,
    Exento int NULL,
    IEPSDetalle decimal(18,6) NULL,
    IvaDetalle decimal(18,6) NULL,
    ObservacionesDetalle varchar(max) NULL,
    PorcentajeDescuento decimal(18,6) NULL,
    PorcientoIEPS decimal(18,6) NULL,
    PorcientoIVA decimal(18,6) NULL,
    Precio decimal(18,6) NULL,
    PrecioFinal decimal(18,6) NULL,
    SubTotalConDescuentoDetalle decimal(18,6) NULL,
    SubTotalSinDescuentoDetalle decimal(18,6) NULL,
    TotalDetalle decimal(18,6) NULL,
    Descripcion varchar(max) NULL,
    esPaquete int NULL,
    idProductoSeries varchar(50) NULL
)
GO

CREATE TABLE dbo.PedidosDetalle (
    idPedidoDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idPedido int NULL,
    idProducto int NULL,
    Cantidad decimal(18,6) NULL,
    Descripcion varchar(max) NULL,
    Descuento decimal(18,6) NULL,
    IEPSDetalle decimal(18,6) NULL,
    IvaDetalle decimal(18,6) NULL,
    Precio decimal(18,6) NULL,
    kmActual decimal(18,6) NULL,
    kmAnterior decimal(18,6) NULL,
    kmRecorridos decimal(18,6) NULL,
    Rendimiento decimal(18,6) NULL
)
GO

CREATE TABLE dbo.PedidoViaje (
    idPedidoViaje int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idPedido int NULL,
    Origen varchar(250) NULL,
    Destino varchar(250) NULL,
    idUnidad int NULL,
    FechaViaje datetime NULL
)
GO

CREATE TABLE dbo.PendienteCancelacionEmitidas (
    idPendienteCancelacion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Estatus varchar(1) NULL DEFAULT 'A',
    FechaRespuesta datetime NULL,
    idFactura int NULL,
    FechaEnvio datetime NULL,
    UUID varchar(50) NULL,
    idEmpresa int NULL,
    MotivoCancelacion varchar(max) NULL
)
GO

CREATE TABLE dbo.PendienteCancelacionRecibidas (
    idPendienteCancelacionRecibida int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Estatus varchar(1) NULL DEFAULT 'A',
    UUID varchar(50) NULL,
    idEmpresa int NULL,
    RFCEmisor varchar(250) NULL,
    NombreEmisor varchar(250) NULL,
    Total decimal(18,6) NULL,
    FechaSolicitud datetime NULL,
    FechaRespuesta datetime NULL
)
GO

CREATE TABLE dbo.PlantillaFacturaDetalle (
    idPlantillaFacturaDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idPlantillaFactura int NULL,
    idProducto int NULL,
    Cantidad decimal(18,6) NULL,
    DescuentoDetalle decimal(18,6) NULL,
    ImporteIVA decimal(18,6) NULL,
    Observaciones varchar(max) NULL,
    PorcentajeDescuentoDetalle decimal(18,6) NULL,
    PorcientoIVA decimal(18,6) NULL,
    PrecioFinal decimal(18,6) NULL,
    PrecioInicial decimal(18,6) NULL,
    SubTotalConDescuentoDetalle decimal(18,6) NULL,
    SubTotalSinDescuentoDetalle decimal(18,6) NULL,
    TotalDetalle decimal(18,6) NULL
)
GO

CREATE TABLE dbo.Polizas (
    idPoliza int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    Numero int NULL,
    FechaInicio datetime NULL,
    FechaFin datetime NULL,
    Observaciones varchar(max) NULL,
    RutaPDF varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.ProcesoTempladora (
    idProcesoTempladora int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Color int NULL,
    ClaveProcesoTempladora varchar(250) NULL
)
GO

CREATE TABLE dbo.ProductoBloqueado (
    idProductoBloqueado int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idPedidoCliente int NULL,
    Activo int NULL DEFAULT 0,
    Cantidad decimal(18,6) NULL,
    FechaFinal datetime NULL,
    idProducto int NULL
)
GO

CREATE TABLE dbo.ProductoCodigo (
    idProductoCodigo int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL,
    CantidadIncluida decimal(18,6) NULL,
    CodigoDeBarras varchar(250) NULL,
    idPrecio int NULL,
    NombrePrecio varchar(250) NULL
)
GO

CREATE TABLE dbo.ProductoDocumentos (
    idProductoDocumento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL,
    Descripcion varchar(max) NULL,
    RutaDocumento varchar(250) NULL
)
GO

CREATE TABLE dbo.ProductoHistoricoPrecio (
    idProductoHistoricoPrecio int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL,
    Lista varchar(250) NULL,
    Fecha datetime NULL,
    PrecioAnterior decimal(18,6) NULL,
    PrecioNuevo decimal(18,6) NULL,
    idUsuario int NULL
)
GO

CREATE TABLE dbo.ProductoPaquete (
    idProductoPaquete int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Cantidad decimal(18,6) NULL,
    idProducto int NULL,
    idProductoHijo int NULL
)
GO

CREATE TABLE dbo.ProductoPedaceria (
    idProductoPedaceria int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Largo decimal(18,6) NULL,
    Ancho decimal(18,6) NULL,
    Descripcion varchar(max) NULL,
    idProducto int NULL,
    Costo decimal(18,6) NULL,
    Existencia decimal(18,6) NULL
)
GO

CREATE TABLE dbo.ProductoPedaceriaMovimiento (
    idPedaceriaMovimiento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Estatus varchar(1) NULL DEFAULT 'A',
    Numero int NULL,
    Operacion int NULL,
    NumeroNotaVenta int NULL,
    Fecha datetime NULL,
    Observaciones varchar(max) NULL,
    SubTotal decimal(18,6) NULL,
    IVA decimal(18,6) NULL,
    Total decimal(18,6) NULL,
    idUsuario int NULL
)
GO

CREATE TABLE dbo.ProductoPedaceriaMovimientoDetalle (
    idPedaceriaMovimientoDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idPedaceriaMovimiento int NULL,
    idProductoPedaceria int NULL,
    Cantidad decimal(18,6) NULL,
    IVA decimal(18,6) NULL,
    PrecioFinal decimal(18,6) NULL,
    SubTotal decimal(18,6) NULL,
    Total decimal(18,6) NULL
)
GO

CREATE TABLE dbo.ProductoPresentacion (
    idProductoPresentacion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProductoHijo int NULL,
    idProducto int NULL,
    CantidadUnidadesIncluidas decimal(18,6) NULL,
    FactorExistencia decimal(18,6) NULL
)
GO

CREATE TABLE dbo.ProductoPromocion (
    idProductoPromocion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    hasta decimal(18,6) NULL,
    idproducto int NULL,
    idPrecio int NULL,
    CantidadMostrarMensaje decimal(18,6) NULL,
    Cantidad decimal(18,6) NULL,
    Precio decimal(18,6) NULL,
    desde decimal(18,6) NULL
)
GO

CREATE TABLE dbo.ProductoProveedor (
    idProductoProveedor int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL,
    idProveedor int NULL
)
GO

CREATE TABLE dbo.Productos (
    idProducto int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    Producto varchar(250) NULL,
    Identificador varchar(250) NULL,
    Precio decimal(18,6) NULL,
    idAlmacen int NULL,
    idUnidadMedida int NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    AplicaIVA int NULL,
    PrecioCompra decimal(18,6) NULL,
    Existencia decimal(18,6) NULL,
    idTipoProducto int NULL,
    PrecioConIVA decimal(18,6) NULL,
    ClaveProdServ varchar(250) NULL,
    PorcientoIEPS decimal(18,6) NULL,
    idMoneda int NULL,
    PrecioMayorista decimal(18,6) NULL,
    Precio3 decimal(18,6) NULL,
    Precio4 decimal(18,6) NULL,
    Precio5 decimal(18,6) NULL,
    IEPS decimal(18,6) NULL,
    Maximo decimal(18,6) NULL,
    Minimo decimal(18,6) NULL,
    Modelo varchar(250) NULL,
    Imagen varbinary(max) NULL,
    Pedimento varchar(250) NULL,
    PorcentajeDescuento decimal(18,6) NULL,
    Precio10 decimal(18,6) NULL,
    Precio11 decimal(18,6) NULL,
    Precio12 decimal(18,6) NULL,
    Precio13 decimal(18,6) NULL,
    Precio14 decimal(18,6) NULL,
    Precio15 decimal(18,6) NULL,
    Precio16 decimal(18,6) NULL,
    Precio17 decimal(18,6) NULL,
    Precio18 decimal(18,6) NULL,
    Precio19 decimal(18,6) NULL,
    Precio20 decimal(18,6) NULL,
    Precio6 decimal(18,6) NULL,
    Precio7 decimal(18,6) NULL,
    Precio8 decimal(18,6) NULL,
    Precio9 decimal(18,6) NULL,
    TienePredial int NULL,
    CodigoDeBarras varchar(250) NULL,
    idTipoProductoDetalle int NULL,
    idUsuario int NULL,
    Producto2 varchar(250) NULL,
    PorcientoUtilidad int NULL,
    RequiereReceta int NULL,
    Precio1 decimal(18,6) NULL,
    Precio2 decimal(18,6) NULL,
    idProveedor int NULL,
    Observaciones varchar(max) NULL,
    FechaRegistro datetime NULL DEFAULT GETDATE(),
    ControlaInventario int NULL DEFAULT 1,
    PorImporte int NULL DEFAULT 0,
    Costo decimal(18,6) NULL,
    Marca varchar(250) NULL,
    Facturable int NULL,
    Peso decimal(18,6) NULL,
    Puntos decimal(18,6) NULL,
    Retornable int NULL,
    VentaIndividual int NULL,
    CantidadBotellas decimal(18,6) NULL,
    UnidadConversion decimal(18,6) NULL,
    UbicacionDescripcion varchar(250) NULL,
    UbicacionFila varchar(250) NULL,
    UbicacionNivel varchar(250) NULL,
    UbicacionPasillo varchar(250) NULL,
    idComplementoSAT int NULL,
    PorcentajePrecio2 decimal(18,6) NULL,
    PorcentajePrecio3 decimal(18,6) NULL,
    PorcentajePrecio4 decimal(18,6) NULL,
    PorcentajePrecio5 decimal(18,6) NULL,
    PorcentajePrecio6 decimal(18,6) NULL,
    PorcentajePrecio7 decimal(18,6) NULL,
    PorcentajePrecio8 decimal(18,6) NULL,
    PorcentajePrecio9 decimal(18,6) NULL,
    PorcentajePrecio10 decimal(18,6) NULL,
    PorcentajePrecio11 decimal(18,6) NULL,
    PorcentajePrecio12 decimal(18,6) NULL,
    PorcentajePrecio13 decimal(18,6) NULL,
    PorcentajePrecio14 decimal(18,6) NULL,
    PorcentajePrecio15 decimal(18,6) NULL,
    PorcentajePrecio16 decimal(18,6) NULL,
    PorcentajePrecio17 decimal(18,6) NULL,
    PorcentajePrecio18 decimal(18,6) NULL,
    PorcentajePrecio19 decimal(18,6) NULL,
    PorcentajePrecio20 decimal(18,6) NULL,
    PorcentajeComision decimal(18,6) NULL,
    ImporteComision decimal(18,6) NULL
)
GO

CREATE TRIGGER dbo.trProductosHistoricoPrecio ON dbo.Productos AFTER UPDATE
AS
BEGIN
    SET NOCOUNT ON
    -- Each change of a list price (Precio, PrecioMayorista) is kept in ProductoHistoricoPrecio under the list's name, with the user who saved the product.
    INSERT INTO ProductoHistoricoPrecio (idProducto, Lista, Fecha, PrecioAnterior, PrecioNuevo, idUsuario)
    SELECT I.idProducto, 'Precio', GETDATE(), D.Precio, I.Precio, I.idUsuario
      FROM inserted I INNER JOIN deleted D ON D.idProducto = I.idProducto
     WHERE ISNULL(I.Precio,0) <> ISNULL(D.Precio,0)
    UNION ALL
    SELECT I.idProducto, 'PrecioMayorista', GETDATE(), D.PrecioMayorista, I.PrecioMayorista, I.idUsuario
      FROM inserted I INNER JOIN deleted D ON D.idProducto = I.idProducto
     WHERE ISNULL(I.PrecioMayorista,0) <> ISNULL(D.PrecioMayorista,0)
END
GO

CREATE TABLE dbo.ProductosCostos (
    idProductoCosto int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL,
    idTipoGasto int NULL,
    Importe decimal(18,6) NULL
)
GO

CREATE TABLE dbo.ProductosDetalle (
    idProductoDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL,
    Serie varchar(50) NULL,
    ACTIVO int NULL DEFAULT 0,
    Lote varchar(250) NULL,
    ExistenciaDetalle decimal(18,6) NULL,
    idFactura int NULL,
    Caducidad datetime NULL,
    FechaCapturaSerie datetime NULL
)
GO

CREATE TABLE dbo.ProductoSimilar (
    idProductoSimilar int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL,
    idProductoSimilarHijo int NULL
)
GO

CREATE TABLE dbo.ProductosTallaColor (
    idProductoTallaColor int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    CodigoBarras varbinary(max) NULL,
    ExistenciaTallaColor decimal(18,6) NULL,
    idProducto int NULL,
    idTalla varchar(50) NULL,
    idColor varchar(50) NULL,
    idAlmacen int NULL,
    Codigo varchar(250) NULL
)
GO

CREATE TABLE dbo.Proveedor (
    idProveedor int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    CodigoProveedor varchar(250) NULL,
    Nombre varchar(250) NULL,
    RFC varchar(50) NULL,
    Calle varchar(250) NULL,
    NumeroExterior varchar(250) NULL,
    NumeroInterior varchar(250) NULL,
    Colonia varchar(250) NULL,
    Localidad varchar(250) NULL,
    Referencia varchar(250) NULL,
    Municipio varchar(250) NULL,
    Estado varchar(250) NULL,
    Pais varchar(250) NULL,
    CodigoPostal varchar(250) NULL,
    Contacto varchar(250) NULL,
    Telefonos varchar(250) NULL,
    eMail varchar(250) NULL,
    PaginaWeb varchar(250) NULL,
    CuentaContable varchar(250) NULL,
    idUsuario int NULL,
    ClavePais varchar(250) NULL,
    ClaveEstado varchar(250) NULL,
    NombreComercial varchar(250) NULL,
    ContactoCompras varchar(250) NULL,
    DireccionComercial varchar(250) NULL,
    CLABE varchar(250) NULL,
    Banco varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.RegimenFiscal (
    ClaveRegimenFiscal varchar(20) NOT NULL CONSTRAINT idx_RegimenFiscal PRIMARY KEY,
    RegimenFiscal varchar(250) NULL
)
GO

CREATE TABLE dbo.RestaurantComanda (
    idComanda int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idCuenta int NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    idProducto int NULL,
    Cantidad decimal(18,6) NULL,
    PrecioFinal decimal(18,6) NULL,
    Observaciones varchar(500) NULL
)
GO

CREATE TABLE dbo.RestaurantComplementos (
    idRestaurantComplemento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL
)
GO

CREATE TABLE dbo.RestaurantCuenta (
    idCuenta int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Estatus varchar(1) NULL DEFAULT 'A',
    idMesa int NULL,
    idFactura int NULL,
    Fecha datetime NULL,
    NumeroCuenta varchar(250) NULL,
    Observaciones varchar(max) NULL,
    Total decimal(18,6) NULL,
    idMesero int NULL,
    NombreTicket varchar(250) NULL,
    idUsuario int NULL
)
GO

CREATE TABLE dbo.RestaurantMesas (
    idMesa int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Estatus varchar(1) NULL DEFAULT 'A',
    idZona int NULL,
    cantidadPersonas int NULL,
    Nombre varchar(250) NULL
)
GO

CREATE TABLE dbo.RestaurantMeseros (
    idMesero int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Administrador int NULL,
    EditarArticulo int NULL,
    EliminarArticulo int NULL,
    PuedeCobrar int NULL,
    PuedeImprimirCuenta int NULL,
    Nombre varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.RestaurantModificadores (
    idRestaurantModificador int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idProducto int NULL
)
GO

CREATE TABLE dbo.RestaurantZonaMesas (
    idZona int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nombre varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    idApp int NULL
)
GO

CREATE TABLE dbo.RestaurantZonasImpresion (
    idZonaImpresion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nombre varchar(250) NULL
)
GO

CREATE UNIQUE INDEX idx_RestaurantZonaMesas ON dbo.RestaurantZonaMesas (Nombre)
GO
CREATE UNIQUE INDEX idx_RestaurantMesas ON dbo.RestaurantMesas (idZona, Nombre)
GO
CREATE UNIQUE INDEX idx_RestaurantMeseros ON dbo.RestaurantMeseros (Nombre)
GO
CREATE UNIQUE INDEX idx_RestaurantZonasImpresion ON dbo.RestaurantZonasImpresion (Nombre)
GO
CREATE UNIQUE INDEX idx_RestaurantComplementos ON dbo.RestaurantComplementos (idProducto)
GO
CREATE UNIQUE INDEX idx_RestaurantModificadores ON dbo.RestaurantModificadores (idProducto)
GO

CREATE TABLE dbo.RET_CatalogoRetencion (
    ClaveRetencion varchar(20) NOT NULL PRIMARY KEY,
    DescripcionRetencion varchar(250) NULL
)
GO

CREATE TABLE dbo.RET_CatalogoTipoDividendo (
    ClaveTipoDividendo varchar(20) NOT NULL PRIMARY KEY,
    DescripcionTipoDividendo varchar(250) NULL
)
GO

CREATE TABLE dbo.RET_CFDIRetencion (
    idCFDIRetencion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Estatus varchar(1) NULL DEFAULT 'A',
    CadenaOriginal varchar(max) NULL,
    CadenaOriginalTFD varchar(max) NULL,
    Codigobarras varbinary(max) NULL,
    FechaTimbrado varchar(30) NULL,
    noCertificadoSAT varchar(250) NULL,
    SelloDigital varchar(max) NULL,
    SelloSat varchar(max) NULL,
    UUID varchar(50) NULL,
    idEmpresa int NULL,
    FolioInterno int NULL,
    NumeroCertificado varchar(250) NULL,
    Certificado varchar(max) NULL,
    FechaExpedicion datetime NULL,
    ClaveRetencion int NULL,
    DescripcionRetencion varchar(250) NULL,
    RFCEmisor varchar(250) NULL,
    NombreEmisor varchar(250) NULL,
    CURPEmisor varchar(250) NULL,
    NacionalidadReceptor varchar(250) NULL,
    RFCReceptor varchar(250) NULL,
    NombreReceptor varchar(250) NULL,
    CURPReceptor varchar(250) NULL,
    NumeroRegistroFiscalExtranjero varchar(250) NULL,
    MesInicial int NULL,
    MesFinal int NULL,
    RutaCertificado varchar(250) NULL,
    Ejercicio int NULL,
    MontoTotalOperacion decimal(18,6) NULL,
    MontoTotalGravado decimal(18,6) NULL,
    MontoTotalExento decimal(18,6) NULL,
    MontoTotalRetenido decimal(18,6) NULL,
    RutaXML varchar(250) NULL,
    idComplemento int NULL,
    Observaciones varchar(max) NULL,
    FechaCancelacion datetime NULL
)
GO

CREATE TABLE dbo.RET_CFDiRetencionDetalle (
    idCFDiRetencionDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idCFDiRetencion int NULL,
    idTipoPagoRet int NULL,
    montoRetenido decimal(18,6) NULL,
    TipoPagoRetDescripcion varchar(250) NULL,
    BaseImpuesto decimal(18,6) NULL,
    idImpuesto int NULL,
    ImpuestoDescripcion varchar(250) NULL
)
GO

CREATE TABLE dbo.RET_ComplementoDividendos (
    idComplementoDividendos int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idCFDIRetencion int NULL,
    CveTipDivOUtil varchar(250) NULL,
    MontISRAcredRetMexico decimal(18,6) NULL,
    MontISRAcredRetExtranjero decimal(18,6) NULL,
    MontRetExtDivExt decimal(18,6) NULL,
    TipoSocDistrDiv varchar(250) NULL,
    MontISRAcredNal decimal(18,6) NULL,
    MontDivAcumNal decimal(18,6) NULL,
    MontDivAcumExt decimal(18,6) NULL,
    ProporcionRem decimal(18,6) NULL
)
GO

CREATE TABLE dbo.SerieFolioPedido (
    idSerieFolioPedido int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Folio int NULL,
    idUsuario int NULL
)
GO

CREATE TABLE dbo.SERVICIOS_Productos (
    idProducto int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    BolsaID varchar(20) NULL,
    Bolsa varchar(250) NULL,
    Carrier varchar(250) NULL,
    Codigo varchar(250) NULL,
    Descripcion varchar(250) NULL,
    Precio decimal(18,6) NULL,
    Categoria varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.Tallas (
    idTalla int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Talla varchar(250) NULL
)
GO

CREATE TABLE dbo.TicketPendiente (
    idTicketPendiente int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idcliente int NULL,
    NombreTicket varchar(250) NULL,
    idEmpresa int NULL,
    idUsuario int NULL,
    Serie varchar(50) NULL,
    Folio int NULL,
    Facturado bit NULL DEFAULT 0,
    FechaSAT datetime NULL,
    idFactura int NULL,
    TipoCambio decimal(18,6) NULL,
    idTipoDocumento int NULL,
    idFormaPago varchar(50) NULL,
    idMetodoPago varchar(50) NULL,
    idCondicionesPago int NULL,
    idComisionista int NULL,
    idMoneda int NULL,
    CantidadLetras varchar(250) NULL,
    Fecha datetime NULL,
    SubTotalSinDescuento decimal(18,6) NULL,
    Descuento decimal(18,6) NULL,
    SubTotal decimal(18,6) NULL,
    IVA decimal(18,6) NULL,
    IEPS decimal(18,6) NULL,
    Total decimal(18,6) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    Observaciones varchar(max) NULL,
    DesdeBuscar varchar(250) NULL
)
GO

CREATE TABLE dbo.TicketPendienteDetalle (
    idTicketPendienteDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idTicketPendiente int NULL,
    idProducto int NULL,
    Cantidad decimal(18,6) NULL,
    Descuento decimal(18,6) NULL,
    esPaquete int NULL,
    Exento int NULL,
    FolioHolograma bigint NULL,
    Identificador varchar(250) NULL,
    idProductoLotes varchar(50) NULL,
    idProductoSeries varchar(50) NULL,
    idProductoTallas varchar(50) NULL,
    IEPS decimal(18,6) NULL,
    IVA decimal(18,6) NULL,
    Modelo varchar(250) NULL,
    Placas varchar(250) NULL,
    PorcDescuento decimal(18,6) NULL,
    PorcientoIEPS decimal(18,6) NULL,
    PorcientoIVA decimal(18,6) NULL,
    Precio decimal(18,6) NULL,
    PrecioFinal decimal(18,6) NULL,
    Producto varchar(250) NULL,
    SubTotal decimal(18,6) NULL,
    SubTotalSinDescuento decimal(18,6) NULL,
    Tara decimal(18,6) NULL,
    Total decimal(18,6) NULL,
    UMedida varchar(250) NULL,
    FactorExistencia decimal(18,6) NULL
)
GO

CREATE TABLE dbo.TipoComisionista (
    idTipoComisionista int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoComisionista varchar(250) NULL
)
GO

CREATE TABLE dbo.TipoDocumento (
    idTipoDocumento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoDocumento varchar(250) NULL,
    TipoComprobante varchar(250) NULL,
    esCFD int NULL
)
GO

CREATE TABLE dbo.TipoGasto (
    idTipoGasto int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoGasto varchar(250) NULL
)
GO

CREATE TABLE dbo.TipoObra (
    idTipoObra int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoObra varchar(250) NULL
)
GO

CREATE TABLE dbo.TipoOperacion (
    idTipoOperacion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoOperacion varchar(250) NULL
)
GO

CREATE TABLE dbo.TipoOperacionCaja (
    idTipoOperacionCaja int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    OperacionCaja varchar(250) NULL
)
GO

CREATE TABLE dbo.TipoProducto (
    idTipoProducto int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Descripcion varchar(250) NULL,
    TipoProducto varchar(250) NULL,
    PorcentajeComision decimal(18,6) NULL,
    idEmpresa int NULL,
    imagenTipoProducto varbinary(max) NULL
)
GO

CREATE TABLE dbo.TipoProductoDetalle (
    idTipoProductoDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoProductoDetalle varchar(250) NULL,
    idTipoProducto int NULL,
    imagenTipoProductoDetalle varbinary(max) NULL
)
GO

CREATE TABLE dbo.TipoUsuarios (
    idTipoUsuario int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoUsuario varchar(250) NULL
)
GO

CREATE TABLE dbo.TipoViatico (
    idTipoViatico int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    TipoViatico varchar(250) NULL
)
GO

CREATE TABLE dbo.Transferencias (
    idTransferencia int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    idAlmacenOrigen int NULL,
    idAlmacenDestino int NULL,
    Fecha datetime NULL,
    NumeroTransferencia int NULL,
    Observaciones varchar(max) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    idUsuario int NULL
)
GO

CREATE TABLE dbo.TransferenciasDetalle (
    idTransferenciaDetalle int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idTransferencia int NULL,
    idProducto int NULL,
    Cantidad decimal(18,6) NULL,
    NoSeries varchar(250) NULL
)
GO

CREATE TABLE dbo.TransportistaOperadores (
    idTransporteOperador int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nombre varchar(250) NULL,
    FechaIngreso datetime NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.TransportistaUnidades (
    idTransporteUnidad int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Unidad varchar(250) NULL
)
GO

CREATE TABLE dbo.UnidadMedida (
    idUnidadMedida int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    UnidadMedida varchar(250) NULL,
    ClaveUnidadMedida varchar(10) NULL,
    Estatus varchar(1) NULL DEFAULT 'A'
)
GO

CREATE TABLE dbo.UsuarioMail (
    idUsuario int NOT NULL PRIMARY KEY,
    DireccionCorreo varchar(250) NULL,
    SMTPHost varchar(250) NULL,
    SMTPPort varchar(250) NULL,
    Usuario varchar(250) NULL,
    Contrasena varchar(250) NULL,
    HabilitarSSL int NULL,
    Mensaje varchar(max) NULL
)
GO

CREATE TABLE dbo.UsuarioPermisos (
    idUsuarioPermiso int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idUsuario int NULL,
    tagMenu int NULL
)
GO

CREATE TABLE dbo.Usuarios (
    idUsuario int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    Nombre varchar(50) NULL,
    Apellido_Paterno varchar(50) NULL,
    Apellido_Materno varchar(50) NULL,
    Usuario varchar(20) NULL,
    Password varchar(20) NULL,
    idTipoUsuario int NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    NombreCompleto AS (ISNULL(Nombre,'') + ' ' + ISNULL(Apellido_Paterno,'') + ' ' + ISNULL(Apellido_Materno,'')),
    ExportarExcel int NULL DEFAULT 0,
    ReportesTodosUsuarios int NULL DEFAULT 0,
    PrecioCompra int NULL DEFAULT 0,
    CancelarFacturas int NULL DEFAULT 0,
    PtoVentaPrecio int NULL DEFAULT 0,
    PtoVentaDescuento int NULL DEFAULT 0,
    CapturaPagosCobros int NULL DEFAULT 0,
    VerificarCobrosPagos int NULL DEFAULT 0,
    AgregarFamilias int NULL DEFAULT 0,
    EstatusPedaceria int NULL DEFAULT 0,
    idVendedor int NULL
)
GO

CREATE TABLE dbo.ViaticoComprobacion (
    idViaticoComprobacion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idViatico int NULL,
    idObra int NULL,
    idTipoViatico int NULL,
    Observaciones varchar(max) NULL,
    NumeroDocumento varchar(250) NULL,
    FechaComprobacion datetime NULL,
    Importe decimal(18,6) NULL
)
GO

CREATE TABLE dbo.Viaticos (
    idViatico int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    idEmpleado int NULL,
    Folio varchar(50) NULL,
    Fecha datetime NULL,
    ImporteEntregado decimal(18,6) NULL
)
GO

-- The generic products of the global and consumption invoices (frmFactura33) and the counter
-- customer a new ticket starts with (frmPuntodeVenta): one row, ids of Productos and Cliente.
CREATE TABLE dbo.Predeterminados (
    VENTAS int NULL,
    CONSUMO int NULL,
    idCliente int NULL
)
GO

CREATE TABLE dbo.FacturasCartaPorte (
    idFacturaCartaPorte int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idFactura int NULL,
    Remitente varchar(250) NULL,
    DomicilioRemitente varchar(250) NULL,
    RFCremitente varchar(250) NULL,
    Destinatario varchar(250) NULL,
    DomicilioDestinatario varchar(250) NULL,
    RFCDestinatario varchar(250) NULL,
    Conductor varchar(250) NULL,
    Placas varchar(250) NULL
)
GO

CREATE TABLE dbo.FacturasConstFirmas (
    idFacturaConstFirma int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idEmpresa int NULL,
    NombreUno varchar(250) NULL,
    NombreDos varchar(250) NULL,
    NombreTres varchar(250) NULL,
    NombreCuatro varchar(250) NULL,
    NombreCinco varchar(250) NULL,
    NombreSeis varchar(250) NULL,
    CargoUno varchar(250) NULL,
    CargoDos varchar(250) NULL,
    CargoTres varchar(250) NULL,
    CargoCuatro varchar(250) NULL,
    CargoCinco varchar(250) NULL,
    CargoSeis varchar(250) NULL,
    AutorizaUno varchar(250) NULL,
    AutorizaDos varchar(250) NULL,
    AutorizaTres varchar(250) NULL,
    AutorizaCuatro varchar(250) NULL,
    AutorizaCinco varchar(250) NULL,
    AutorizaSeis varchar(250) NULL
)
GO

CREATE UNIQUE INDEX idx_TipoContrato ON dbo.NOMINA_TipoContrato (ClaveTipoContrato)
GO

CREATE UNIQUE INDEX idx_NombreAlmacen ON dbo.Almacenes (idEmpresa, Almacen)
GO

CREATE UNIQUE INDEX idx_Bancos ON dbo.Bancos (Banco)
GO

CREATE UNIQUE INDEX idx_CategoriaClienteObservaciones ON dbo.CategoriaClienteObservaciones (Categoria)
GO

CREATE UNIQUE INDEX idx_ClaveProdServ ON dbo.ClaveProdServ (ClaveProdServ)
GO

CREATE UNIQUE INDEX idx_CodigoComisionista ON dbo.Comisionista (idEmpresa, CodigoComisionista)
GO

CREATE UNIQUE INDEX idx_Doctor ON dbo.Doctores (Nombre)
GO

CREATE UNIQUE INDEX idx_EmpleadoNumero ON dbo.Empleados (idEmpresa, NumeroEmpleado)
GO

CREATE UNIQUE INDEX idx_EmpleadoRFC ON dbo.Empleados (idEmpresa, RFC, CURP)
GO

CREATE UNIQUE INDEX idx_EmpresaFolios ON dbo.EmpresaFolios (idEmpresa, idTipoDocumento, Serie, FolioInicial)
GO

CREATE UNIQUE INDEX idx_Estados ON dbo.Estados (ClavePais, ClaveEstado)
GO

CREATE UNIQUE INDEX idx_Concepto ON dbo.FacturasConstConceptos (idEmpresa, IdentificadorConcepto)
GO

CREATE UNIQUE INDEX idx_MotivoDescuento ON dbo.MotivoDescuento (MotivoDescuento)
GO

CREATE UNIQUE INDEX idx_NombrePestanaPuntoventa ON dbo.NombrePestanaPuntoventa (NombrePestanaPuntoventa)
GO

CREATE UNIQUE INDEX idx_NominaBanco ON dbo.NOMINA_Banco (ClaveBanco)
GO

CREATE UNIQUE INDEX idx_Departamento ON dbo.NOMINA_Departamento (idEmpresa, Departamento)
GO

CREATE UNIQUE INDEX idx_PeriodicidadPago ON dbo.NOMINA_PeriodicidadPago (ClavePeriodicidadPago)
GO

CREATE UNIQUE INDEX idx_RiesgoPuesto ON dbo.NOMINA_RiesgoPuesto (ClaveRiesgoPuesto)
GO

CREATE UNIQUE INDEX idx_NominaTipoDeduccion ON dbo.NOMINA_TipoDeduccion (ClaveDeduccion)
GO

CREATE UNIQUE INDEX idx_NominaTipoIncapacidad ON dbo.NOMINA_TipoIncapacidad (ClaveTipoIncapacidad)
GO

CREATE UNIQUE INDEX idx_TipoJornada ON dbo.NOMINA_TipoJornada (ClaveTipoJornada)
GO

CREATE UNIQUE INDEX idx_TipoOtroPago ON dbo.NOMINA_TipoOtroPago (ClaveTipoOtroPago)
GO

CREATE UNIQUE INDEX idx_NominaTipoPercepcion ON dbo.NOMINA_TipoPercepcion (ClavePercepcion)
GO

CREATE UNIQUE INDEX idx_TipoRegimen ON dbo.NOMINA_TipoRegimen (ClaveTipoRegimen)
GO

CREATE UNIQUE INDEX idx_TipoInmueble ON dbo.NOTARIA_TipoInmueble (ClaveTipoInmueble)
GO

CREATE UNIQUE INDEX idx_Obra ON dbo.Obras (idEmpresa, Descripcion)
GO

CREATE UNIQUE INDEX idx_Pedaceria ON dbo.ProductoPedaceria (idProducto, Largo, Ancho)
GO

CREATE UNIQUE INDEX idx_ProductoSerie ON dbo.ProductosDetalle (idProducto, Serie)
GO

CREATE UNIQUE INDEX idx_NombrePlantilla ON dbo.NOMINA_PlantillaRecibos (idEmpresa, NombrePlantilla)
GO

CREATE UNIQUE INDEX idx_ProveedorRFC ON dbo.Proveedor (idEmpresa, RFC)
GO

CREATE UNIQUE INDEX idx_NombreTipoProducto ON dbo.TipoComisionista (TipoComisionista)
GO

CREATE UNIQUE INDEX idx_TipoObra ON dbo.TipoObra (TipoObra)
GO

CREATE UNIQUE INDEX idx_TipoViatico ON dbo.TipoViatico (TipoViatico)
GO

CREATE UNIQUE INDEX idx_TransportistaOperadores ON dbo.TransportistaOperadores (Nombre)
GO

CREATE UNIQUE INDEX idx_Holograma ON dbo.Hologramas (idEmpresa, idProducto, FolioInicial)
GO

CREATE UNIQUE INDEX idx_UnidadMedida ON dbo.UnidadMedida (UnidadMedida)
GO

CREATE UNIQUE INDEX idx_TipoProducto ON dbo.TipoProducto (idEmpresa, Descripcion)
GO

CREATE UNIQUE INDEX idx_TipoProductoDetalle ON dbo.TipoProductoDetalle (idTipoProducto, TipoProductoDetalle)
GO

-- A product's code is its own within the company; each warehouse keeps its own row of the product
-- (frmTransferenciasAlmacen), and products saved without a code (a purchase's new ones) are left out.
CREATE UNIQUE INDEX idx_ProductoIdentificador ON dbo.Productos (idEmpresa, idAlmacen, Identificador) WHERE Identificador IS NOT NULL
GO

CREATE UNIQUE INDEX idx_CondicionesPago ON dbo.CondicionesPago (CondicionesPago)
GO

CREATE UNIQUE INDEX idx_GiroComercial ON dbo.GiroComercial (GiroComercial)
GO

CREATE UNIQUE INDEX idx_Canal ON dbo.Canal (Canal)
GO

CREATE UNIQUE INDEX idx_SERVICIOS_Productos ON dbo.SERVICIOS_Productos (Carrier, Codigo)
GO

CREATE UNIQUE INDEX idx_TipoGasto ON dbo.TipoGasto (TipoGasto)
GO

CREATE UNIQUE INDEX idx_Monedas ON dbo.Monedas (Abreviatura)
GO

CREATE UNIQUE INDEX idx_Tallas ON dbo.Tallas (Talla)
GO

CREATE UNIQUE INDEX idx_Colores ON dbo.Colores (Color)
GO

CREATE UNIQUE INDEX idx_TipoOperacion ON dbo.TipoOperacion (TipoOperacion)
GO

CREATE UNIQUE INDEX idx_TipoDocumento ON dbo.TipoDocumento (TipoDocumento)
GO

CREATE UNIQUE INDEX idx_Usuario ON dbo.Usuarios (Usuario)
GO

-- ===================================================================================
-- Scalar functions the code calls as dbo.fn...( )
-- ===================================================================================
CREATE FUNCTION dbo.fnIvaVigente (@idEmpresa int)
RETURNS decimal(18,6)
AS
BEGIN
    -- The VAT rate (a percentage, 16 = 16 %) the company has set in EmpresaImpuestos;
    -- the general rate in force when it has set none.
    DECLARE @Iva decimal(18,6)
    SELECT @Iva = IVA FROM EmpresaImpuestos WHERE idEmpresa = @idEmpresa
    RETURN ISNULL(@Iva, 16)
END
GO
CREATE FUNCTION dbo.fnControlInventario (@idProducto int)
RETURNS int
AS
BEGIN
    DECLARE @Control int
    SELECT @Control = ControlaInventario FROM Productos WHERE idProducto = @idProducto
    RETURN ISNULL(@Control, 1)
END
GO
CREATE FUNCTION dbo.fnPorImporte (@idProducto int)
RETURNS int
AS
BEGIN
    DECLARE @PorImporte int
    SELECT @PorImporte = PorImporte FROM Productos WHERE idProducto = @idProducto
    RETURN ISNULL(@PorImporte, 0)
END
GO
CREATE FUNCTION dbo.fnExistenciaBloqueada (@idProducto int)
RETURNS decimal(18,6)
AS
BEGIN
    -- Quantity held by open customer orders whose hold has not expired.
    DECLARE @Cantidad decimal(18,6)
    SELECT @Cantidad = SUM(Cantidad) FROM ProductoBloqueado
     WHERE idProducto = @idProducto AND Activo = 1 AND (FechaFinal IS NULL OR FechaFinal >= GETDATE())
    RETURN ISNULL(@Cantidad, 0)
END
GO
CREATE FUNCTION dbo.fnUltimaObservacionCliente (@idCliente int)
RETURNS varchar(max)
AS
BEGIN
    DECLARE @Obs varchar(max)
    SELECT TOP 1 @Obs = Observaciones FROM ClienteObservaciones WHERE idCliente = @idCliente ORDER BY Fecha DESC, idClienteObservaciones DESC
    RETURN @Obs
END
GO
CREATE FUNCTION dbo.fnFacturaEnKardex (@idFactura int, @idProducto int)
RETURNS int
AS
BEGIN
    -- 1 when a document's line of the product counts as the stock movement it made: the document is active, or its
    -- cancellation logged the line back in the stock log (frmFactura33 and the till write 'CANCELACION <type> <folio>').
    DECLARE @n int
    SELECT @n = COUNT(*) FROM Facturas F LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
     WHERE F.idFactura = @idFactura AND (ISNULL(F.Estatus,'A') = 'A' OR EXISTS (SELECT 1 FROM AjusteExistencias AJ WHERE AJ.idProducto = @idProducto
           AND AJ.Observaciones = 'CANCELACION ' + ISNULL(TD.TipoDocumento,'') + ' ' + CONVERT(varchar(20), F.Folio)))
    RETURN @n
END
GO
CREATE FUNCTION dbo.fnFacturaTotalCobrado (@idFactura int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Cobrado decimal(18,6)
    SELECT @Cobrado = SUM(Cantidad) FROM Cobros WHERE idFactura = @idFactura
    RETURN ISNULL(@Cobrado, 0)
END
GO
CREATE FUNCTION dbo.fnCotizacionTotalCobrado (@idCotizacion int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Cobrado decimal(18,6)
    SELECT @Cobrado = SUM(Cantidad) FROM Anticipos WHERE idCotizacion = @idCotizacion
    RETURN ISNULL(@Cobrado, 0)
END
GO
CREATE FUNCTION dbo.fnComprasTotalPagado (@idCompra int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Pagado decimal(18,6)
    SELECT @Pagado = SUM(Cantidad) FROM Pagos WHERE idCompra = @idCompra
    RETURN ISNULL(@Pagado, 0)
END
GO
CREATE FUNCTION dbo.fnProductoTieneSerie (@idProducto int)
RETURNS int
AS
BEGIN
    DECLARE @n int
    SELECT @n = COUNT(*) FROM ProductosDetalle WHERE idProducto = @idProducto AND Serie IS NOT NULL AND Serie <> ''
    IF @n > 0 RETURN 1
    RETURN 0
END
GO
CREATE FUNCTION dbo.fnProductoTieneLote (@idProducto int)
RETURNS int
AS
BEGIN
    DECLARE @n int
    SELECT @n = COUNT(*) FROM ProductosDetalle WHERE idProducto = @idProducto AND Lote IS NOT NULL AND Lote <> ''
    IF @n > 0 RETURN 1
    RETURN 0
END
GO
CREATE FUNCTION dbo.fnProductoTienePromocion (@idProducto int)
RETURNS int
AS
BEGIN
    DECLARE @n int
    SELECT @n = COUNT(*) FROM ProductoPromocion WHERE idproducto = @idProducto
    IF @n > 0 RETURN 1
    RETURN 0
END
GO
CREATE FUNCTION dbo.fnProductoTienePaquete (@idProducto int)
RETURNS int
AS
BEGIN
    DECLARE @n int
    SELECT @n = COUNT(*) FROM ProductoPaquete WHERE idProducto = @idProducto
    IF @n > 0 RETURN 1
    RETURN 0
END
GO
CREATE FUNCTION dbo.fnProductoTienePresentacion (@idProducto int)
RETURNS int
AS
BEGIN
    DECLARE @n int
    SELECT @n = COUNT(*) FROM ProductoPresentacion WHERE idProducto = @idProducto
    IF @n > 0 RETURN 1
    RETURN 0
END
GO
CREATE FUNCTION dbo.fnProductoTieneTallas (@idProducto int)
RETURNS int
AS
BEGIN
    DECLARE @n int
    SELECT @n = COUNT(*) FROM ProductosTallaColor WHERE idProducto = @idProducto
    IF @n > 0 RETURN 1
    RETURN 0
END
GO
CREATE FUNCTION dbo.fnComisionesAcumuladoMes (@idComisionista int, @Mes int, @Anno int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Total decimal(18,6)
    SELECT @Total = SUM(FC.ImporteComision)
      FROM FacturaComisionista FC INNER JOIN Facturas F ON F.idFactura = FC.idFactura
     WHERE FC.idComisionista = @idComisionista AND MONTH(F.Fecha) = @Mes AND YEAR(F.Fecha) = @Anno AND ISNULL(F.Estatus,'A') = 'A'
    RETURN ISNULL(@Total, 0)
END
GO
CREATE FUNCTION dbo.fnComisionesTotalPagado (@idFacturaComisionista int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Pagado decimal(18,6)
    SELECT @Pagado = SUM(Cantidad) FROM PagosComisiones WHERE idFacturaComision = @idFacturaComisionista
    RETURN ISNULL(@Pagado, 0)
END
GO
CREATE FUNCTION dbo.fnComisionesTotalPagado2 (@idFacturaComisionista int)
RETURNS decimal(18,6)
AS
BEGIN
    RETURN dbo.fnComisionesTotalPagado(@idFacturaComisionista)
END
GO
CREATE FUNCTION dbo.fnComisionesTotalPagado3 (@idFacturaComisionista int)
RETURNS decimal(18,6)
AS
BEGIN
    RETURN dbo.fnComisionesTotalPagado(@idFacturaComisionista)
END
GO
CREATE FUNCTION dbo.fnComisionesTotalPagado4 (@idFacturaComisionista int)
RETURNS decimal(18,6)
AS
BEGIN
    RETURN dbo.fnComisionesTotalPagado(@idFacturaComisionista)
END
GO
CREATE FUNCTION dbo.fnComisionesTotalPagado5 (@idFacturaComisionista int)
RETURNS decimal(18,6)
AS
BEGIN
    RETURN dbo.fnComisionesTotalPagado(@idFacturaComisionista)
END
GO
CREATE FUNCTION dbo.fnTotalFacturasObra (@idObra int, @idEmpresa int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Total decimal(18,6)
    SELECT @Total = SUM(Total) FROM Facturas WHERE idObra = @idObra AND idEmpresa = @idEmpresa AND ISNULL(Estatus,'A') = 'A'
    RETURN ISNULL(@Total, 0)
END
GO
CREATE FUNCTION dbo.fnObraTotalCompra (@idObra int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Total decimal(18,6)
    SELECT @Total = SUM(Total) FROM Compras WHERE idObra = @idObra AND ISNULL(Estatus,'A') = 'A'
    RETURN ISNULL(@Total, 0)
END
GO
CREATE FUNCTION dbo.fnObraTotalPagado (@idObra int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Total decimal(18,6)
    SELECT @Total = SUM(Total) FROM ObrasGasto WHERE idObra = @idObra AND ISNULL(Estatus,'A') = 'A'
    RETURN ISNULL(@Total, 0)
END
GO
CREATE FUNCTION dbo.fnObraSaldo (@idObra int)
RETURNS decimal(18,6)
AS
BEGIN
    -- Budget left: the works' budget less what was bought and spent on it.
    DECLARE @Presupuesto decimal(18,6)
    SELECT @Presupuesto = Presupuesto FROM Obras WHERE idObra = @idObra
    RETURN ISNULL(@Presupuesto, 0) - dbo.fnObraTotalCompra(@idObra) - dbo.fnObraTotalPagado(@idObra)
END
GO
CREATE FUNCTION dbo.fnObraMateriales (@idObra int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Total decimal(18,6)
    SELECT @Total = SUM(ISNULL(Cantidad,0) * ISNULL(Precio,0)) FROM ObraMateriales WHERE idObra = @idObra
    RETURN ISNULL(@Total, 0)
END
GO
CREATE FUNCTION dbo.fnViaticoComprobacion (@idViatico int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Total decimal(18,6)
    SELECT @Total = SUM(Importe) FROM ViaticoComprobacion WHERE idViatico = @idViatico
    RETURN ISNULL(@Total, 0)
END
GO
CREATE FUNCTION dbo.fnViaticoComprobacionObra (@idObra int)
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Total decimal(18,6)
    SELECT @Total = SUM(Importe) FROM ViaticoComprobacion WHERE idObra = @idObra
    RETURN ISNULL(@Total, 0)
END
GO
CREATE FUNCTION dbo.fnConsumoFinkok (@RFC varchar(50))
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Total decimal(18,6)
    SELECT @Total = SUM(Cantidad) FROM ConsumoFinkok WHERE RFC = @RFC
    RETURN ISNULL(@Total, 0)
END
GO
CREATE FUNCTION dbo.fnUltimoConsumoFinkok (@RFC varchar(50))
RETURNS decimal(18,6)
AS
BEGIN
    DECLARE @Cantidad decimal(18,6)
    SELECT TOP 1 @Cantidad = Cantidad FROM ConsumoFinkok WHERE RFC = @RFC ORDER BY Anno DESC, Mes DESC
    RETURN ISNULL(@Cantidad, 0)
END
GO
CREATE FUNCTION dbo.fnSaldoenCaja (@idUsuario int)
RETURNS decimal(18,6)
AS
BEGIN
    -- Cash the user holds today: what each cash operation brought in (received less change), with its sign.
    DECLARE @Saldo decimal(18,6)
    SELECT @Saldo = SUM((ISNULL(Recibido, Importe) - ISNULL(Cambio,0)) * ISNULL(Multiplicador,1)) FROM OperacionCaja
     WHERE idUsuario = @idUsuario AND ISNULL(idFormaPago,'01') = '01'
       AND CONVERT(varchar(10), Fecha, 103) = CONVERT(varchar(10), GETDATE(), 103)
    RETURN ISNULL(@Saldo, 0)
END
GO
CREATE FUNCTION dbo.fnRestaurantMesaOcupada (@idMesa int)
RETURNS int
AS
BEGIN
    DECLARE @n int
    SELECT TOP 1 @n = ISNULL(idMesero,0) FROM RestaurantCuenta WHERE idMesa = @idMesa AND ISNULL(Estatus,'A') = 'A'
    RETURN ISNULL(@n,0)
END
GO
CREATE FUNCTION dbo.fnpadleft (@Valor decimal(18,6))
RETURNS varchar(20)
AS
BEGIN
    -- A price as text, two decimals, right-aligned in 12 characters (for fixed-width price lists).
    RETURN RIGHT('            ' + CONVERT(varchar(20), CONVERT(decimal(18,2), @Valor)), 12)
END
GO
CREATE FUNCTION dbo.dameidUnidadMedida (@ClaveUnidad varchar(10))
RETURNS int
AS
BEGIN
    DECLARE @id int
    SELECT TOP 1 @id = idUnidadMedida FROM UnidadMedida WHERE ClaveUnidadMedida = @ClaveUnidad
    RETURN @id
END
GO

-- ===================================================================================
-- Start-up, permissions and small helpers
-- ===================================================================================
CREATE PROCEDURE dbo.SPUsuarioPermisos
    @idUser int
AS
BEGIN
    -- The menu tags (RadMenuItem.Tag) the user may see.
    SELECT tagMenu FROM UsuarioPermisos WHERE idUsuario = @idUser ORDER BY tagMenu
END
GO
CREATE PROCEDURE dbo.SPFechaServidor
AS
BEGIN
    SELECT GETDATE() AS FechaServidor
END
GO
CREATE PROCEDURE dbo.SPFolioDocumento
    @idEmpresa int,
    @idTipoDoc int,
    @Serie varchar(50)
AS
BEGIN
    -- The active folio series of a document type and series.
    SELECT idEmpresaFolio, idEmpresa, idTipoDocumento, ISNULL(Serie,'') AS Serie, ISNULL(FolioInicial,0) AS FolioInicial, ISNULL(UltimoFolioUsado,0) AS UltimoFolioUsado
      FROM EmpresaFolios
     WHERE idEmpresa = @idEmpresa AND idTipoDocumento = @idTipoDoc AND ISNULL(Serie,'') = ISNULL(@Serie,'') AND ISNULL(Estatus,'A') = 'A'
END
GO
CREATE PROCEDURE dbo.SPFolioRetencion
    @idEmpresa int
AS
BEGIN
    -- The last folio used by the company's withholding certificates.
    SELECT ISNULL(MAX(FolioInterno), 0) AS UltimoFolioRetencion FROM RET_CFDIRetencion WHERE idEmpresa = @idEmpresa
END
GO
CREATE PROCEDURE dbo.SPRestaurantMeseroPermiso
    @idMesero int
AS
BEGIN
    -- As text: the permission combos (FillSiNo) hold '0' and '1'.
    SELECT CONVERT(varchar(1), ISNULL(PuedeCobrar,0)) AS PuedeCobrar, CONVERT(varchar(1), ISNULL(EditarArticulo,0)) AS EditarArticulo,
           CONVERT(varchar(1), ISNULL(EliminarArticulo,0)) AS EliminarArticulo, CONVERT(varchar(1), ISNULL(Administrador,0)) AS Administrador,
           CONVERT(varchar(1), ISNULL(PuedeImprimirCuenta,0)) AS PuedeImprimirCuenta
      FROM RestaurantMeseros WHERE idMesero = @idMesero
END
GO
CREATE PROCEDURE dbo.spreindexar
AS
BEGIN
    -- Index maintenance: nothing to rebuild in this schema's plain form.
    RETURN 0
END
GO
-- ===================================================================================
-- Catalog look-ups: clients, suppliers, agents, doctors. Their callers copy each column into a
-- String, so no column comes back NULL.
-- ===================================================================================
CREATE PROCEDURE dbo.SPBuscarCliente
    @CodigoCom varchar(50) = NULL,
    @idEmp int,
    @RFCCli varchar(50) = NULL
AS
BEGIN
    -- With @CodigoCom: the sales agent with that code; else the company's client with that RFC.
    IF @CodigoCom IS NOT NULL
        SELECT idComisionista, 0 AS idCliente, ISNULL(Nombre,'') AS nombre
          FROM Comisionista
         WHERE idEmpresa = @idEmp AND CodigoComisionista = @CodigoCom AND ISNULL(Estatus,'A') = 'A'
    ELSE
        SELECT ISNULL(idComisionista,0) AS idComisionista, idCliente, ISNULL(Nombre,'') AS nombre
          FROM Cliente
         WHERE idEmpresa = @idEmp AND RFC = @RFCCli AND ISNULL(Estatus,'A') = 'A'
END
GO
CREATE PROCEDURE dbo.SPBuscarClienteXID
    @idCli int
AS
BEGIN
    SELECT ISNULL(idCliente, 0) AS idCliente,
           ISNULL(idEmpresa, 0) AS idEmpresa,
           ISNULL(CodigoCliente, '') AS CodigoCliente,
           ISNULL(Nombre, '') AS Nombre,
           ISNULL(RFC, '') AS RFC,
           ISNULL(Calle, '') AS Calle,
           ISNULL(NumeroExterior, '') AS NumeroExterior,
           ISNULL(NumeroInterior, '') AS NumeroInterior,
           ISNULL(Colonia, '') AS Colonia,
           ISNULL(Localidad, '') AS Localidad,
           ISNULL(Referencia, '') AS Referencia,
           ISNULL(Municipio, '') AS Municipio,
           ISNULL(Estado, '') AS Estado,
           ISNULL(Pais, '') AS Pais,
           ISNULL(CodigoPostal, '') AS CodigoPostal,
           ISNULL(Contacto, '') AS Contacto,
           ISNULL(Telefonos, '') AS Telefonos,
           ISNULL(email, '') AS email,
           ISNULL(PaginaWeb, '') AS PaginaWeb,
           ISNULL(NumCtaPago, '') AS NumCtaPago,
           ISNULL(isMayorista, 0) AS isMayorista,
           ISNULL(Saldo, 0) AS Saldo,
           ISNULL(LimiteCredito, 0) AS LimiteCredito,
           ISNULL(PorcentajeDescuento, 0) AS PorcentajeDescuento,
           ISNULL(ClaveEstado, '') AS ClaveEstado,
           ISNULL(ClavePais, '') AS ClavePais,
           ISNULL(idFormaPago, '') AS idFormaPago,
           ISNULL(idMetodoPago, '') AS idMetodoPago,
           ISNULL(idCondicionesPago, 0) AS idCondicionesPago,
           ISNULL(usoCFDi, '') AS usoCFDi,
           ISNULL(idComisionista, 0) AS idComisionista,
           ISNULL(idCanal, 0) AS idCanal,
           ISNULL(DiasCredito, 0) AS DiasCredito,
           ISNULL(NumRegIdTrib, '') AS NumRegIdTrib
      FROM Cliente WHERE idCliente = @idCli
END
GO
CREATE PROCEDURE dbo.SPBuscarComisionistaXID
    @idCom int
AS
BEGIN
    SELECT ISNULL(idComisionista, 0) AS idComisionista,
           ISNULL(idEmpresa, 0) AS idEmpresa,
           ISNULL(CodigoComisionista, '') AS CodigoComisionista,
           ISNULL(Nombre, '') AS Nombre,
           ISNULL(Telefonos, '') AS Telefonos,
           ISNULL(eMail, '') AS eMail,
           ISNULL(Porcentaje, 0) AS Porcentaje,
           ISNULL(idUsuario, 0) AS idUsuario
      FROM Comisionista WHERE idComisionista = @idCom
END
GO
CREATE PROCEDURE dbo.SPBuscarDoctorXID
    @idDoc int
AS
BEGIN
    SELECT ISNULL(idDoctor, 0) AS idDoctor,
           ISNULL(Nombre, '') AS Nombre,
           ISNULL(Direccion, '') AS Direccion,
           ISNULL(Telefonos, '') AS Telefonos,
           ISNULL(Cedula, '') AS Cedula
      FROM Doctores WHERE idDoctor = @idDoc
END
GO
CREATE PROCEDURE dbo.SPBuscarProveedor
    @RFCProv varchar(50),
    @idEmp int
AS
BEGIN
    SELECT ISNULL(idProveedor, 0) AS idProveedor,
           ISNULL(idEmpresa, 0) AS idEmpresa,
           ISNULL(CodigoProveedor, '') AS CodigoProveedor,
           ISNULL(Nombre, '') AS Nombre,
           ISNULL(RFC, '') AS RFC,
           ISNULL(Calle, '') AS Calle,
           ISNULL(NumeroExterior, '') AS NumeroExterior,
           ISNULL(NumeroInterior, '') AS NumeroInterior,
           ISNULL(Colonia, '') AS Colonia,
           ISNULL(Localidad, '') AS Localidad,
           ISNULL(Referencia, '') AS Referencia,
           ISNULL(Municipio, '') AS Municipio,
           ISNULL(Estado, '') AS Estado,
           ISNULL(Pais, '') AS Pais,
           ISNULL(CodigoPostal, '') AS CodigoPostal,
           ISNULL(Contacto, '') AS Contacto,
           ISNULL(Telefonos, '') AS Telefonos,
           ISNULL(eMail, '') AS eMail,
           ISNULL(PaginaWeb, '') AS PaginaWeb
      FROM Proveedor WHERE idEmpresa = @idEmp AND RFC = @RFCProv
END
GO
CREATE PROCEDURE dbo.SPBuscarProveedorXID
    @idProv int
AS
BEGIN
    SELECT ISNULL(idProveedor, 0) AS idProveedor,
           ISNULL(idEmpresa, 0) AS idEmpresa,
           ISNULL(CodigoProveedor, '') AS CodigoProveedor,
           ISNULL(Nombre, '') AS Nombre,
           ISNULL(RFC, '') AS RFC,
           ISNULL(Calle, '') AS Calle,
           ISNULL(NumeroExterior, '') AS NumeroExterior,
           ISNULL(NumeroInterior, '') AS NumeroInterior,
           ISNULL(Colonia, '') AS Colonia,
           ISNULL(Localidad, '') AS Localidad,
           ISNULL(Referencia, '') AS Referencia,
           ISNULL(Municipio, '') AS Municipio,
           ISNULL(Estado, '') AS Estado,
           ISNULL(Pais, '') AS Pais,
           ISNULL(CodigoPostal, '') AS CodigoPostal,
           ISNULL(Contacto, '') AS Contacto,
           ISNULL(Telefonos, '') AS Telefonos,
           ISNULL(eMail, '') AS eMail,
           ISNULL(PaginaWeb, '') AS PaginaWeb
      FROM Proveedor WHERE idProveedor = @idProv
END
GO
-- ===================================================================================
-- Stock movements
-- ===================================================================================
CREATE PROCEDURE dbo.SPActualizaExistencias
    @idProducto int,
    @Cantidad decimal(18,6),
    @Operacion int,
    @Precio decimal(18,6) = 0
AS
BEGIN
    -- Operacion 1 adds the quantity to the stock, -1 takes it out.
    UPDATE Productos SET Existencia = ISNULL(Existencia,0) + (@Cantidad * @Operacion) WHERE idProducto = @idProducto
    IF @Precio <> 0
        UPDATE Productos SET PrecioCompra = @Precio WHERE idProducto = @idProducto
END
GO
CREATE PROCEDURE dbo.SPActualizaExistenciasCompras
    @idProducto int,
    @Cantidad decimal(18,6),
    @Signo int,
    @Precio decimal(18,6),
    @PorcientoUtilidad decimal(18,6)
AS
BEGIN
    -- A purchase (Signo 1) or its return (-1); a purchase also sets the cost and the margin.
    UPDATE Productos SET Existencia = ISNULL(Existencia,0) + (@Cantidad * @Signo) WHERE idProducto = @idProducto
    IF @Signo = 1
        UPDATE Productos SET PrecioCompra = @Precio, PorcientoUtilidad = @PorcientoUtilidad WHERE idProducto = @idProducto
END
GO
CREATE PROCEDURE dbo.SPActualizaExistenciasPuntoVenta
    @idProducto int,
    @Cantidad decimal(18,6),
    @Operacion int
AS
BEGIN
    -- A sale (Operacion -1) takes the quantity out of stock; a cancelled sale (1) puts it back.
    UPDATE Productos SET Existencia = ISNULL(Existencia,0) + (@Cantidad * @Operacion) WHERE idProducto = @idProducto
END
GO

-- ===================================================================================
-- Inserts: each returns the new id in its OUTPUT parameter
-- ===================================================================================

CREATE PROCEDURE dbo.SPInsertFactura
    @idEmpresa int = NULL,
    @idTipoDocumento int = NULL,
    @idCliente int = NULL,
    @idFormaPago varchar(50) = NULL,
    @idMetodoPago varchar(50) = NULL,
    @idCondicionesPago int = NULL,
    @Serie varchar(50) = NULL,
    @Folio int = NULL,
    @Fecha datetime = NULL,
    @FechaSAT datetime = NULL,
    @SerieCertificado varchar(250) = NULL,
    @Certificado varchar(250) = NULL,
    @CadenaOriginal varchar(max) = NULL,
    @SelloDigital varchar(max) = NULL,
    @PorcentajeDescuento decimal(18,6) = NULL,
    @SubTotalAntesDescuento decimal(18,6) = NULL,
    @ImporteDescuento decimal(18,6) = NULL,
    @SubTotalConDescuento decimal(18,6) = NULL,
    @ImporteIVA decimal(18,6) = NULL,
    @Total decimal(18,6) = NULL,
    @DatosEnvio varchar(max) = NULL,
    @Estatus varchar(1) = NULL,
    @TotalLetras varchar(250) = NULL,
    @ImporteIEPS decimal(18,6) = NULL,
    @ImporteRetIVA decimal(18,6) = NULL,
    @ImporteISR decimal(18,6) = NULL,
    @ImporteIMCD decimal(18,6) = NULL,
    @ImporteISSH decimal(18,6) = NULL,
    @RutaXML varchar(250) = NULL,
    @idMoneda int = NULL,
    @TipoCambio decimal(18,6) = NULL,
    @Facturado bit = NULL,
    @NumCtaPago varchar(250) = NULL,
    @idUsuario int = NULL,
    @Propina decimal(18,6) = NULL,
    @LlavePrivada varchar(250) = NULL,
    @RutaCertificado varchar(250) = NULL,
    @idPAC int = NULL,
    @idNotaVenta int = NULL,
    @NotariaEscritura varchar(250) = NULL,
    @DescripcionRetencionUno varchar(250) = NULL,
    @ImporteRetencionUno decimal(18,6) = NULL,
    @DescripcionRetencionDos varchar(250) = NULL,
    @ImporteRetencionDos decimal(18,6) = NULL,
    @TasaRetencionUno decimal(18,6) = NULL,
    @TasaRetencionDos decimal(18,6) = NULL,
    @idVendedor int = NULL,
    @DescImpLocalTrasladado varchar(250) = NULL,
    @usoCFDi varchar(50) = NULL,
    @TipoRelacion varchar(250) = NULL,
    @TipoComprobante varchar(250) = NULL,
    @ObservacionesReceta varchar(max) = NULL,
    @idFactura int OUTPUT
AS
BEGIN
    INSERT INTO Facturas (idEmpresa, idTipoDocumento, idCliente, idFormaPago, idMetodoPago, idCondicionesPago, Serie, Folio, Fecha, FechaSAT, SerieCertificado, CadenaOriginal, SelloDigital, PorcentajeDescuento, SubTotalAntesDescuento, ImporteDescuento, SubTotalConDescuento, ImporteIVA, Total, DatosEnvio, Estatus, TotalLetras, ImporteIEPS, ImporteRetIVA, ImporteISR, ImporteIMCD, ImporteISSH, RutaXML, idMoneda, TipoCambio, facturado, NumCtaPago, idUsuario, Propina, RutaCertificado, idPAC, idNotaVenta, NotariaEscritura, DescripcionRetencionUno, ImporteRetencionUno, DescripcionRetencionDos, ImporteRetencionDos, TasaRetencionUno, TasaRetencionDos, idVendedor, DescImpLocalTrasladado, UsoCFDi, TipoRelacion, TipoComprobante, ObservacionesReceta)
    VALUES (@idEmpresa, @idTipoDocumento, @idCliente, @idFormaPago, @idMetodoPago, @idCondicionesPago, @Serie, @Folio, @Fecha, @FechaSAT, @SerieCertificado, @CadenaOriginal, @SelloDigital, @PorcentajeDescuento, @SubTotalAntesDescuento, @ImporteDescuento, @SubTotalConDescuento, @ImporteIVA, @Total, @DatosEnvio, ISNULL(@Estatus,'A'), @TotalLetras, @ImporteIEPS, @ImporteRetIVA, @ImporteISR, @ImporteIMCD, @ImporteISSH, @RutaXML, @idMoneda, @TipoCambio, @Facturado, @NumCtaPago, @idUsuario, @Propina, @RutaCertificado, @idPAC, @idNotaVenta, @NotariaEscritura, @DescripcionRetencionUno, @ImporteRetencionUno, @DescripcionRetencionDos, @ImporteRetencionDos, @TasaRetencionUno, @TasaRetencionDos, @idVendedor, @DescImpLocalTrasladado, @usoCFDi, @TipoRelacion, @TipoComprobante, @ObservacionesReceta)
    SET @idFactura = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertTicket
    @idEmpresa int = NULL,
    @idTipoDocumento int = NULL,
    @idCliente int = NULL,
    @idFormaPago varchar(50) = NULL,
    @idMetodoPago varchar(50) = NULL,
    @idCondicionesPago int = NULL,
    @Serie varchar(50) = NULL,
    @Fecha datetime = NULL,
    @FechaSAT datetime = NULL,
    @SerieCertificado varchar(250) = NULL,
    @Certificado varchar(250) = NULL,
    @PorcentajeDescuento decimal(18,6) = NULL,
    @SubTotalAntesDescuento decimal(18,6) = NULL,
    @ImporteDescuento decimal(18,6) = NULL,
    @SubTotalConDescuento decimal(18,6) = NULL,
    @ImporteIVA decimal(18,6) = NULL,
    @Total decimal(18,6) = NULL,
    @DatosEnvio varchar(max) = NULL,
    @TotalLetras varchar(250) = NULL,
    @ImporteIEPS decimal(18,6) = NULL,
    @idMoneda int = NULL,
    @TipoCambio decimal(18,6) = NULL,
    @idUsuario int = NULL,
    @LlavePrivada varchar(250) = NULL,
    @RutaCertificado varchar(250) = NULL,
    @idPAC int = NULL,
    @idNotaVenta int = NULL,
    @idVendedor int = NULL,
    @usoCFDi varchar(50) = NULL,
    @TipoRelacion varchar(250) = NULL,
    @TipoComprobante varchar(250) = NULL,
    @ObservacionesReceta varchar(max) = NULL,
    @RutaXML varchar(250) = NULL,
    @idDevolucion int = NULL,
    @AutoFactura int = NULL,
    @FolioAutoFactura varchar(250) = NULL,
    @idFactura int OUTPUT
AS
BEGIN
    -- The ticket takes the next folio of the active series of its document type (from its first folio
    -- onwards); with no series defined, the one after the last ticket of that type and series.
    DECLARE @Folio int
    SELECT @Folio = MAX(ISNULL(UltimoFolioUsado, ISNULL(FolioInicial,1) - 1)) + 1 FROM EmpresaFolios
     WHERE idEmpresa = @idEmpresa AND idTipoDocumento = @idTipoDocumento AND ISNULL(Serie,'') = ISNULL(@Serie,'') AND ISNULL(Estatus,'A') = 'A'
    IF @Folio IS NULL
        SELECT @Folio = ISNULL(MAX(Folio),0) + 1 FROM Facturas
         WHERE idEmpresa = @idEmpresa AND idTipoDocumento = @idTipoDocumento AND ISNULL(Serie,'') = ISNULL(@Serie,'')
    ELSE
        UPDATE EmpresaFolios SET UltimoFolioUsado = @Folio
         WHERE idEmpresa = @idEmpresa AND idTipoDocumento = @idTipoDocumento AND ISNULL(Serie,'') = ISNULL(@Serie,'') AND ISNULL(Estatus,'A') = 'A'
    INSERT INTO Facturas (idEmpresa, idTipoDocumento, idCliente, idFormaPago, idMetodoPago, idCondicionesPago, Serie, Fecha, FechaSAT, SerieCertificado, PorcentajeDescuento, SubTotalAntesDescuento, ImporteDescuento, SubTotalConDescuento, ImporteIVA, Total, DatosEnvio, TotalLetras, ImporteIEPS, idMoneda, TipoCambio, idUsuario, RutaCertificado, idPAC, idNotaVenta, idVendedor, UsoCFDi, TipoRelacion, TipoComprobante, ObservacionesReceta, RutaXML, idDevolucion, AutoFactura, FolioAutoFactura, Folio, Estatus)
    VALUES (@idEmpresa, @idTipoDocumento, @idCliente, @idFormaPago, @idMetodoPago, @idCondicionesPago, @Serie, @Fecha, @FechaSAT, @SerieCertificado, @PorcentajeDescuento, @SubTotalAntesDescuento, @ImporteDescuento, @SubTotalConDescuento, @ImporteIVA, @Total, @DatosEnvio, @TotalLetras, @ImporteIEPS, @idMoneda, @TipoCambio, @idUsuario, @RutaCertificado, @idPAC, @idNotaVenta, @idVendedor, @usoCFDi, @TipoRelacion, @TipoComprobante, @ObservacionesReceta, @RutaXML, @idDevolucion, @AutoFactura, @FolioAutoFactura, @Folio, 'A')
    SET @idFactura = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertCotizacion
    @idEmpresa int = NULL,
    @idCliente int = NULL,
    @NombreCliente varchar(250) = NULL,
    @NumeroCotizacion int = NULL,
    @Fecha datetime = NULL,
    @PorcentajeDescuento decimal(18,6) = NULL,
    @SubTotalAntesDescuento decimal(18,6) = NULL,
    @ImporteDescuento decimal(18,6) = NULL,
    @ImporteIVA decimal(18,6) = NULL,
    @Total decimal(18,6) = NULL,
    @Observaciones varchar(max) = NULL,
    @RutaPDF varchar(250) = NULL,
    @idUsuario int = NULL,
    @CantidadLetra varchar(250) = NULL,
    @Costo decimal(18,6) = NULL,
    @ImprimirModelo int = NULL,
    @ImprimirClave int = NULL,
    @idMoneda int = NULL,
    @ImporteIEPS decimal(18,6) = NULL,
    @idVendedor int = NULL,
    @FolioInternoPresupuesto varchar(250) = NULL,
    @DirectorioObra varchar(250) = NULL,
    @idCanal int = NULL,
    @idCotizacion int OUTPUT
AS
BEGIN
    INSERT INTO Cotizaciones (idEmpresa, idCliente, NombreCliente, NumeroCotizacion, Fecha, PorcentajeDescuento, SubTotalAntesDescuento, ImporteDescuento, ImporteIVA, Total, Observaciones, RutaPDF, idUsuario, CantidadLetra, Costo, ImprimirModelo, ImprimirClave, idMoneda, ImporteIEPS, idVendedor, FolioInternoPresupuesto, DirectorioObra, idCanal)
    VALUES (@idEmpresa, @idCliente, @NombreCliente, @NumeroCotizacion, @Fecha, @PorcentajeDescuento, @SubTotalAntesDescuento, @ImporteDescuento, @ImporteIVA, @Total, @Observaciones, @RutaPDF, @idUsuario, @CantidadLetra, @Costo, @ImprimirModelo, @ImprimirClave, @idMoneda, @ImporteIEPS, @idVendedor, @FolioInternoPresupuesto, @DirectorioObra, @idCanal)
    SET @idCotizacion = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertPedido
    @idEmpresa int = NULL,
    @idProveedor int = NULL,
    @NombreProveedor varchar(250) = NULL,
    @NumeroPedido int = NULL,
    @PorcentajeDescuento decimal(18,6) = NULL,
    @Fecha datetime = NULL,
    @FechaPromesa datetime = NULL,
    @Observaciones varchar(max) = NULL,
    @idUsuario int = NULL,
    @SubTotal decimal(18,6) = NULL,
    @ImporteIVA decimal(18,6) = NULL,
    @RutaPDF varchar(250) = NULL,
    @idAlmacen int = NULL,
    @idEstatus int = NULL,
    @ImporteDescuento decimal(18,6) = NULL,
    @ImporteIEPS decimal(18,6) = NULL,
    @Total decimal(18,6) = NULL,
    @idPedido int OUTPUT
AS
BEGIN
    INSERT INTO Pedidos (idEmpresa, idProveedor, NombreProveedor, NumeroPedido, PorcentajeDescuento, Fecha, FechaPromesa, Observaciones, idUsuario, SubTotal, ImporteIVA, RutaPDF, idAlmacen, idEstatus, ImporteDescuento, ImporteIEPS, Total)
    VALUES (@idEmpresa, @idProveedor, @NombreProveedor, @NumeroPedido, @PorcentajeDescuento, @Fecha, @FechaPromesa, @Observaciones, @idUsuario, @SubTotal, @ImporteIVA, @RutaPDF, @idAlmacen, @idEstatus, @ImporteDescuento, @ImporteIEPS, @Total)
    SET @idPedido = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertPedidoCliente
    @idEmpresa int = NULL,
    @idCliente int = NULL,
    @NombreCliente varchar(250) = NULL,
    @NumeroPedidoCliente int = NULL,
    @Fecha datetime = NULL,
    @PorcentajeDescuento decimal(18,6) = NULL,
    @SubTotalAntesDescuento decimal(18,6) = NULL,
    @ImporteDescuento decimal(18,6) = NULL,
    @ImporteIVA decimal(18,6) = NULL,
    @ImporteIEPS decimal(18,6) = NULL,
    @Observaciones varchar(max) = NULL,
    @idUsuario int = NULL,
    @RutaPDF varchar(250) = NULL,
    @CantidadLetra varchar(250) = NULL,
    @idVendedor int = NULL,
    @idPedidoCliente int OUTPUT
AS
BEGIN
    INSERT INTO PedidosCliente (idEmpresa, idCliente, NombreCliente, NumeroPedidoCliente, Fecha, PorcentajeDescuento, SubTotalAntesDescuento, ImporteDescuento, ImporteIVA, ImporteIEPS, Observaciones, idUsuario, RutaPDF, CantidadLetra, idVendedor)
    VALUES (@idEmpresa, @idCliente, @NombreCliente, @NumeroPedidoCliente, @Fecha, @PorcentajeDescuento, @SubTotalAntesDescuento, @ImporteDescuento, @ImporteIVA, @ImporteIEPS, @Observaciones, @idUsuario, @RutaPDF, @CantidadLetra, @idVendedor)
    SET @idPedidoCliente = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertCFDiRetencion
    @idEmpresa int = NULL,
    @FolioInterno int = NULL,
    @SelloDigital varchar(max) = NULL,
    @NumeroCertificado varchar(250) = NULL,
    @Certificado varchar(max) = NULL,
    @FechaExpedicion datetime = NULL,
    @ClaveRetencion int = NULL,
    @DescripcionRetencion varchar(250) = NULL,
    @RFCEmisor varchar(250) = NULL,
    @NombreEmisor varchar(250) = NULL,
    @CURPEmisor varchar(250) = NULL,
    @NacionalidadReceptor varchar(250) = NULL,
    @RFCReceptor varchar(250) = NULL,
    @NombreReceptor varchar(250) = NULL,
    @CURPReceptor varchar(250) = NULL,
    @NumeroRegistroFiscalExtranjero varchar(250) = NULL,
    @MesInicial int = NULL,
    @MesFinal int = NULL,
    @RutaCertificado varchar(250) = NULL,
    @Ejercicio int = NULL,
    @MontoTotalOperacion decimal(18,6) = NULL,
    @MontoTotalGravado decimal(18,6) = NULL,
    @MontoTotalExento decimal(18,6) = NULL,
    @MontoTotalRetenido decimal(18,6) = NULL,
    @RutaXML varchar(250) = NULL,
    @UUID varchar(50) = NULL,
    @SelloSAT varchar(max) = NULL,
    @noCertificadoSAT varchar(250) = NULL,
    @FechaTimbrado varchar(30) = NULL,
    @idComplemento int = NULL,
    @Observaciones varchar(max) = NULL,
    @Estatus varchar(1) = NULL,
    @idCFDiRetencion int OUTPUT
AS
BEGIN
    INSERT INTO RET_CFDIRetencion (idEmpresa, FolioInterno, SelloDigital, NumeroCertificado, FechaExpedicion, ClaveRetencion, DescripcionRetencion, RFCEmisor, NombreEmisor, CURPEmisor, NacionalidadReceptor, RFCReceptor, NombreReceptor, CURPReceptor, NumeroRegistroFiscalExtranjero, MesInicial, MesFinal, RutaCertificado, Ejercicio, MontoTotalOperacion, MontoTotalGravado, MontoTotalExento, MontoTotalRetenido, RutaXML, UUID, SelloSat, noCertificadoSAT, FechaTimbrado, idComplemento, Observaciones, Estatus)
    VALUES (@idEmpresa, @FolioInterno, @SelloDigital, @NumeroCertificado, @FechaExpedicion, @ClaveRetencion, @DescripcionRetencion, @RFCEmisor, @NombreEmisor, @CURPEmisor, @NacionalidadReceptor, @RFCReceptor, @NombreReceptor, @CURPReceptor, @NumeroRegistroFiscalExtranjero, @MesInicial, @MesFinal, @RutaCertificado, @Ejercicio, @MontoTotalOperacion, @MontoTotalGravado, @MontoTotalExento, @MontoTotalRetenido, @RutaXML, @UUID, @SelloSAT, @noCertificadoSAT, @FechaTimbrado, @idComplemento, @Observaciones, ISNULL(@Estatus,'A'))
    SET @idCFDiRetencion = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertComplementoPago
    @idFactura int = NULL,
    @idFormaPago varchar(50) = NULL,
    @Moneda varchar(250) = NULL,
    @FechaPago datetime = NULL,
    @NumOperacion varchar(250) = NULL,
    @Monto decimal(18,6) = NULL,
    @TipoCambio decimal(18,6) = NULL,
    @RfcEmisorCtaOrd varchar(250) = NULL,
    @NomBancoOrdExt varchar(250) = NULL,
    @CtaOrdenante varchar(250) = NULL,
    @RfcEmisorCtaBen varchar(250) = NULL,
    @CtaBeneficiario varchar(250) = NULL,
    @TipoCadenaPago varchar(250) = NULL,
    @CertPago varchar(max) = NULL,
    @CadPago varchar(max) = NULL,
    @SelloPago varchar(max) = NULL,
    @idComplementoPago int OUTPUT
AS
BEGIN
    INSERT INTO FacturasComplementoPagos (idFactura, idFormaPago, Moneda, FechaPago, NumOperacion, Monto, TipoCambio, RfcEmisorCtaOrd, NomBancoOrdExt, CtaOrdenante, RfcEmisorCtaBen, CtaBeneficiario, TipoCadenaPago, CertPago, CadPago, SelloPago)
    VALUES (@idFactura, @idFormaPago, @Moneda, @FechaPago, @NumOperacion, @Monto, @TipoCambio, @RfcEmisorCtaOrd, @NomBancoOrdExt, @CtaOrdenante, @RfcEmisorCtaBen, @CtaBeneficiario, @TipoCadenaPago, @CertPago, @CadPago, @SelloPago)
    SET @idComplementoPago = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertFacturaComisionista
    @idComisionista int = NULL,
    @idFactura int = NULL,
    @MontoOriginal decimal(18,6) = NULL,
    @MontoBase decimal(18,6) = NULL,
    @PorcentajeComision decimal(18,6) = NULL,
    @ImporteComision decimal(18,6) = NULL,
    @Comentarios varchar(max) = NULL,
    @idUsuario int = NULL,
    @idFacturaComisionista int OUTPUT
AS
BEGIN
    INSERT INTO FacturaComisionista (idComisionista, idfactura, MontoOriginal, MontoBase, PorcentajeComision, ImporteComision, Comentarios, idUsuario, Fecha)
    VALUES (@idComisionista, @idFactura, @MontoOriginal, @MontoBase, @PorcentajeComision, @ImporteComision, @Comentarios, @idUsuario, GETDATE())
    SET @idFacturaComisionista = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertfacturaMasiva
    @idEmpresa int = NULL,
    @idTipoDocumento int = NULL,
    @idPlantillaFactura int = NULL,
    @Nombre varchar(250) = NULL,
    @Fecha datetime = NULL,
    @idFacturaMasiva int OUTPUT
AS
BEGIN
    INSERT INTO FacturaMasiva (idEmpresa, idTipoDocumento, idPlantillaFactura, Nombre, Fecha)
    VALUES (@idEmpresa, @idTipoDocumento, @idPlantillaFactura, @Nombre, @Fecha)
    SET @idFacturaMasiva = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertObrasGasto
    @idEmpresa int = NULL,
    @idObra int = NULL,
    @TipoDocumento varchar(250) = NULL,
    @idCliente int = NULL,
    @idEmpleadoResponsable int = NULL,
    @idEmpleado int = NULL,
    @origenDinero varchar(250) = NULL,
    @Folio int = NULL,
    @Fecha datetime = NULL,
    @Total decimal(18,6) = NULL,
    @Observaciones varchar(max) = NULL,
    @Estatus varchar(1) = NULL,
    @TotalLetras varchar(250) = NULL,
    @idUsuario int = NULL,
    @idObraGasto int OUTPUT
AS
BEGIN
    INSERT INTO ObrasGasto (idEmpresa, idObra, TipoDocumento, idCliente, idEmpleadoResponsable, idEmpleado, OrigenDinero, Folio, Fecha, Total, Observaciones, Estatus, TotalLetras, idUsuario)
    VALUES (@idEmpresa, @idObra, @TipoDocumento, @idCliente, @idEmpleadoResponsable, @idEmpleado, @origenDinero, @Folio, @Fecha, @Total, @Observaciones, ISNULL(@Estatus,'A'), @TotalLetras, @idUsuario)
    SET @idObraGasto = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertPedaceriaMovimiento
    @Operacion int = NULL,
    @Numero int = NULL,
    @NumeroNotaVenta int = NULL,
    @Fecha datetime = NULL,
    @Observaciones varchar(max) = NULL,
    @SubTotal decimal(18,6) = NULL,
    @IVA decimal(18,6) = NULL,
    @Total decimal(18,6) = NULL,
    @Estatus varchar(1) = NULL,
    @idUsuario int = NULL,
    @idPedaceriaMovimiento int OUTPUT
AS
BEGIN
    INSERT INTO ProductoPedaceriaMovimiento (Operacion, Numero, NumeroNotaVenta, Fecha, Observaciones, SubTotal, IVA, Total, Estatus, idUsuario)
    VALUES (@Operacion, @Numero, @NumeroNotaVenta, @Fecha, @Observaciones, @SubTotal, @IVA, @Total, ISNULL(@Estatus,'A'), @idUsuario)
    SET @idPedaceriaMovimiento = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertPlantillaRecibos
    @idEmpresa int = NULL,
    @NombrePlantilla varchar(250) = NULL,
    @idPlantillaRecibo int OUTPUT
AS
BEGIN
    INSERT INTO NOMINA_PlantillaRecibos (idEmpresa, NombrePlantilla)
    VALUES (@idEmpresa, @NombrePlantilla)
    SET @idPlantillaRecibo = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertPoliza
    @idFactura int = NULL,
    @Numero int = NULL,
    @FechaInicio datetime = NULL,
    @FechaFin datetime = NULL,
    @Observaciones varchar(max) = NULL,
    @RutaPDF varchar(250) = NULL,
    @Estatus varchar(1) = NULL,
    @idPoliza int OUTPUT
AS
BEGIN
    INSERT INTO Polizas (idFactura, Numero, FechaInicio, FechaFin, Observaciones, RutaPDF, Estatus)
    VALUES (@idFactura, @Numero, @FechaInicio, @FechaFin, @Observaciones, @RutaPDF, ISNULL(@Estatus,'A'))
    SET @idPoliza = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertRetencionComplementoDividendos
    @idCFDIRetencion int = NULL,
    @CveTipDivOUtil varchar(250) = NULL,
    @MontISRAcredRetMexico decimal(18,6) = NULL,
    @MontISRAcredRetExtranjero decimal(18,6) = NULL,
    @MontRetExtDivExt decimal(18,6) = NULL,
    @TipoSocDistrDiv varchar(250) = NULL,
    @MontISRAcredNal decimal(18,6) = NULL,
    @MontDivAcumNal decimal(18,6) = NULL,
    @MontDivAcumExt decimal(18,6) = NULL,
    @ProporcionRem decimal(18,6) = NULL
AS
BEGIN
    INSERT INTO RET_ComplementoDividendos (idCFDIRetencion, CveTipDivOUtil, MontISRAcredRetMexico, MontISRAcredRetExtranjero, MontRetExtDivExt, TipoSocDistrDiv, MontISRAcredNal, MontDivAcumNal, MontDivAcumExt, ProporcionRem)
    VALUES (@idCFDIRetencion, @CveTipDivOUtil, @MontISRAcredRetMexico, @MontISRAcredRetExtranjero, @MontRetExtDivExt, @TipoSocDistrDiv, @MontISRAcredNal, @MontDivAcumNal, @MontDivAcumExt, @ProporcionRem)
END
GO

CREATE PROCEDURE dbo.SPInsertTicketPendiente
    @NombreTicket varchar(250) = NULL,
    @idEmpresa int = NULL,
    @idUsuario int = NULL,
    @Serie varchar(50) = NULL,
    @Folio int = NULL,
    @Facturado bit = NULL,
    @FechaSAT datetime = NULL,
    @idFactura int = NULL,
    @TipoCambio decimal(18,6) = NULL,
    @idTipoDocumento int = NULL,
    @idFormaPago varchar(50) = NULL,
    @idMetodoPago varchar(50) = NULL,
    @idCondicionesPago int = NULL,
    @idCliente int = NULL,
    @idComisionista int = NULL,
    @idMoneda int = NULL,
    @CantidadLetras varchar(250) = NULL,
    @Fecha datetime = NULL,
    @SubTotalSinDescuento money = NULL,
    @Descuento money = NULL,
    @SubTotal money = NULL,
    @IVA money = NULL,
    @IEPS money = NULL,
    @Total money = NULL,
    @Estatus varchar(1) = NULL,
    @Observaciones varchar(max) = NULL,
    @DesdeBuscar varchar(250) = NULL,
    @IdTicketPendiente int OUTPUT
AS
BEGIN
    INSERT INTO TicketPendiente (NombreTicket, idEmpresa, idUsuario, Serie, Folio, Facturado, FechaSAT, idFactura, TipoCambio, idTipoDocumento, idFormaPago, idMetodoPago, idCondicionesPago, idcliente, idComisionista, idMoneda, CantidadLetras, Fecha, SubTotalSinDescuento, Descuento, SubTotal, IVA, IEPS, Total, Estatus, Observaciones)
    VALUES (@NombreTicket, @idEmpresa, @idUsuario, @Serie, @Folio, @Facturado, @FechaSAT, @idFactura, @TipoCambio, @idTipoDocumento, @idFormaPago, @idMetodoPago, @idCondicionesPago, @idCliente, @idComisionista, @idMoneda, @CantidadLetras, @Fecha, @SubTotalSinDescuento, @Descuento, @SubTotal, @IVA, @IEPS, @Total, ISNULL(@Estatus,'A'), @Observaciones)
    SET @IdTicketPendiente = SCOPE_IDENTITY()
END
GO

CREATE PROCEDURE dbo.SPInsertAduanaDetalle
    @idFactura int = NULL,
    @Trafico varchar(250) = NULL,
    @Pedimento varchar(250) = NULL,
    @FechaPedimento datetime = NULL,
    @EmbarcadoPor varchar(250) = NULL,
    @Bultos int = NULL,
    @Peso decimal(18,6) = NULL,
    @Mercancia varchar(250) = NULL,
    @Proveedor varchar(250) = NULL,
    @Factura varchar(250) = NULL,
    @TipoOperacion varchar(250) = NULL,
    @ImporteTotal decimal(18,6) = NULL,
    @ConceptoUno varchar(250) = NULL,
    @ConceptoDos varchar(250) = NULL,
    @ConceptoTres varchar(250) = NULL,
    @ConceptoCuatro varchar(250) = NULL,
    @ImporteUno decimal(18,6) = NULL,
    @ImporteDos decimal(18,6) = NULL,
    @ImporteTres decimal(18,6) = NULL,
    @ImporteCuatro decimal(18,6) = NULL,
    @Remesa decimal(18,6) = NULL
AS
BEGIN
    INSERT INTO FacturasAduanaDetalle (idFactura, Trafico, Pedimento, FechaPedimento, EmbarcadoPor, Bultos, Peso, Mercancia, Proveedor, Factura, TipoOperacion, ImporteTotal, ConceptoUno, ConceptoDos, ConceptoTres, ConceptoCuatro, ImporteUno, ImporteDos, ImporteTres, ImporteCuatro, Remesa)
    VALUES (@idFactura, @Trafico, @Pedimento, @FechaPedimento, @EmbarcadoPor, @Bultos, @Peso, @Mercancia, @Proveedor, @Factura, @TipoOperacion, @ImporteTotal, @ConceptoUno, @ConceptoDos, @ConceptoTres, @ConceptoCuatro, @ImporteUno, @ImporteDos, @ImporteTres, @ImporteCuatro, @Remesa)
END
GO

CREATE PROCEDURE dbo.SPInsertBilletes
    @MilCantidad int = NULL,
    @MilTotal decimal(18,6) = NULL,
    @QuinientosCantidad int = NULL,
    @QuinientosTotal decimal(18,6) = NULL,
    @DoscientosCantidad int = NULL,
    @DoscientosTotal decimal(18,6) = NULL,
    @CienCantidad int = NULL,
    @CienTotal decimal(18,6) = NULL,
    @CincuentaCantidad int = NULL,
    @CincuentaTotal decimal(18,6) = NULL,
    @VeinteCantidad int = NULL,
    @VeinteTotal decimal(18,6) = NULL,
    @DiezCantidad int = NULL,
    @DiezTotal decimal(18,6) = NULL,
    @CincoCantidad int = NULL,
    @CincoTotal decimal(18,6) = NULL,
    @DosCantidad int = NULL,
    @DosTotal decimal(18,6) = NULL,
    @UnoCantidad int = NULL,
    @UnoTotal decimal(18,6) = NULL,
    @50CtvCantidad int = NULL,
    @50CtvTotal decimal(18,6) = NULL,
    @20CtvCantidad int = NULL,
    @20CtvTotal decimal(18,6) = NULL
AS
BEGIN
    INSERT INTO Billetes (MilCantidad, MilTotal, QuinientosCantidad, QuinientosTotal, DoscientosCantidad, DoscientosTotal, CienCantidad, CienTotal, CincuentaCantidad, CincuentaTotal, VeinteCantidad, VeinteTotal, DiezCantidad, DiezTotal, CincoCantidad, CincoTotal, DosCantidad, DosTotal, UnoCantidad, UnoTotal, [50CtvCantidad], [50CtvTotal], [20CtvCantidad], [20CtvTotal], Fecha)
    VALUES (@MilCantidad, @MilTotal, @QuinientosCantidad, @QuinientosTotal, @DoscientosCantidad, @DoscientosTotal, @CienCantidad, @CienTotal, @CincuentaCantidad, @CincuentaTotal, @VeinteCantidad, @VeinteTotal, @DiezCantidad, @DiezTotal, @CincoCantidad, @CincoTotal, @DosCantidad, @DosTotal, @UnoCantidad, @UnoTotal, @50CtvCantidad, @50CtvTotal, @20CtvCantidad, @20CtvTotal, GETDATE())
END
GO

-- ===================================================================================
-- Reports, printouts and the other procedures
-- ===================================================================================

CREATE PROCEDURE dbo.SPVentasPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoDocumento varchar(250) = NULL,
    @idComisionista varchar(250) = NULL,
    @FolioInicial int = NULL,
    @FolioFinal int = NULL,
    @idCondicionesPago int = NULL,
    @idUsuario int = NULL,
    @idFacturasListar varchar(max) = NULL
AS
BEGIN
    -- Active CFDI sales of the company between the two dates (yyyyMMdd), with the filters the report form passes (0 or empty = all).
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.ImporteISR AS ImporteISR,
           F.ImporteRetIVA AS ImporteRetIVA,
           F.ImporteISSH AS ImporteISSH,
           F.ImporteIEPS AS ImporteIEPS,
           F.UUID AS UUID,
           F.SubTotalConDescuento AS SubTotal,
           F.Total AS Total,
           C.Nombre AS ClienteNombre,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           F.FechaSAT AS FechaSAT,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           F.idCondicionesPago AS idCondicionesPago,
           CP.CondicionesPago AS CondicionesPago,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario,
           F.RutaXML AS RutaXML,
           F.idFactura AS idFactura,
           CONVERT(bit, ISNULL(F.facturado,0)) AS Facturado,
           (SELECT ISNULL(F2.Serie,'') + CONVERT(varchar(20), F2.Folio) FROM Facturas F2 WHERE F2.idFactura = F.idNotaVenta AND F2.idFactura <> F.idFactura) AS FolioFacturaNotaVentaFacturada,
           V.Nombre AS Vendedor,
           F.NotariaEscritura AS NotariaEscritura,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           CASE WHEN EXISTS (SELECT 1 FROM FacturasComplementoPagosDetalle PD INNER JOIN FacturasComplementoPagos CPG ON CPG.idComplementoPago = PD.idComplementoPago INNER JOIN Facturas FC ON FC.idFactura = CPG.idFactura WHERE PD.idFacturaRelacionada = F.idFactura AND ISNULL(FC.Estatus,'A') = 'A') THEN 1 ELSE 0 END AS TieneCFDiPago
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoDocumento,'') IN ('','0') OR F.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@idComisionista,'') IN ('','0') OR F.idVendedor = @idComisionista)
       AND F.Folio >= ISNULL(@FolioInicial,0)
       AND (ISNULL(@FolioFinal,0) = 0 OR F.Folio <= @FolioFinal)
       AND (ISNULL(@idCondicionesPago,0) = 0 OR F.idCondicionesPago = @idCondicionesPago)
       AND (ISNULL(@idUsuario,0) = 0 OR F.idUsuario = @idUsuario)
       AND (ISNULL(@idFacturasListar,'') = '' OR ',' + REPLACE(@idFacturasListar,' ','') + ',' LIKE '%,' + CONVERT(varchar(20), F.idFactura) + ',%')
       AND ISNULL(TD.esCFD,1) = 1
     ORDER BY F.Fecha, F.Serie, F.Folio
END
GO

CREATE PROCEDURE dbo.SPVentasPorUsuario
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idUsuario varchar(250) = NULL
AS
BEGIN
    -- Sales of one user (0 = every user) between the two dates; the columns of SPVentasPorFecha (crVentasPeriodo).
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.ImporteISR AS ImPorteISR,
           F.ImporteRetIVA AS ImporteRetIVA,
           F.ImporteISSH AS ImporteISSH,
           F.ImporteIEPS AS ImporteIEPS,
           F.UUID AS UUID,
           F.SubTotalConDescuento AS SubTotal,
           F.Total AS Total,
           C.Nombre AS ClienteNombre,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           F.FechaSAT AS FechaSAT,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           F.idCondicionesPago AS idCondicionesPago,
           CP.CondicionesPago AS CondicionesPago,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario,
           F.RutaXML AS RutaXML,
           F.idFactura AS idFactura,
           CONVERT(bit, ISNULL(F.facturado,0)) AS Facturado,
           (SELECT ISNULL(F2.Serie,'') + CONVERT(varchar(20), F2.Folio) FROM Facturas F2 WHERE F2.idFactura = F.idNotaVenta AND F2.idFactura <> F.idFactura) AS FolioFacturaNotaVentaFacturada,
           V.Nombre AS Vendedor,
           F.NotariaEscritura AS NotariaEscritura,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           CASE WHEN EXISTS (SELECT 1 FROM FacturasComplementoPagosDetalle PD INNER JOIN FacturasComplementoPagos CPG ON CPG.idComplementoPago = PD.idComplementoPago INNER JOIN Facturas FC ON FC.idFactura = CPG.idFactura WHERE PD.idFacturaRelacionada = F.idFactura AND ISNULL(FC.Estatus,'A') = 'A') THEN 1 ELSE 0 END AS TieneCFDiPago,
           E.LogoTipo AS Logotipo
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idUsuario,0) = 0 OR F.idUsuario = @idUsuario)
     ORDER BY F.Fecha, F.Serie, F.Folio
END
GO

CREATE PROCEDURE dbo.SPNotasCreditoPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoDocumento varchar(250) = NULL,
    @idComisionista varchar(250) = NULL,
    @FolioInicial int = NULL,
    @FolioFinal int = NULL,
    @idCondicionesPago int = NULL
AS
BEGIN
    -- Active credit notes (documents of type egreso) between the two dates; the columns of SPVentasPorFecha.
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.ImporteISR AS ImPorteISR,
           F.ImporteRetIVA AS ImporteRetIVA,
           F.ImporteISSH AS ImporteISSH,
           F.ImporteIEPS AS ImporteIEPS,
           F.UUID AS UUID,
           F.SubTotalConDescuento AS SubTotal,
           F.Total AS Total,
           C.Nombre AS ClienteNombre,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           F.FechaSAT AS FechaSAT,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           F.idCondicionesPago AS idCondicionesPago,
           CP.CondicionesPago AS CondicionesPago,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario,
           F.RutaXML AS RutaXML,
           F.idFactura AS idFactura,
           CONVERT(bit, ISNULL(F.facturado,0)) AS Facturado,
           (SELECT ISNULL(F2.Serie,'') + CONVERT(varchar(20), F2.Folio) FROM Facturas F2 WHERE F2.idFactura = F.idNotaVenta AND F2.idFactura <> F.idFactura) AS FolioFacturaNotaVentaFacturada,
           V.Nombre AS Vendedor,
           F.NotariaEscritura AS NotariaEscritura,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoDocumento,'') IN ('','0') OR F.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@idComisionista,'') IN ('','0') OR F.idVendedor = @idComisionista)
       AND F.Folio >= ISNULL(@FolioInicial,0)
       AND (ISNULL(@FolioFinal,0) = 0 OR F.Folio <= @FolioFinal)
       AND (ISNULL(@idCondicionesPago,0) = 0 OR F.idCondicionesPago = @idCondicionesPago)
       AND TD.TipoComprobante IN ('E','egreso')
     ORDER BY F.Fecha, F.Serie, F.Folio
END
GO

CREATE PROCEDURE dbo.SPVentasNoCFDiPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoDocumento varchar(250) = NULL,
    @idComisionista varchar(250) = NULL,
    @FolioInicial int = NULL,
    @FolioFinal int = NULL,
    @Facturado int = NULL,
    @idCondicionesPago int = NULL,
    @idProcesoTempladora int = NULL,
    @idGiroComercial int = NULL,
    @idUsuario int = NULL,
    @idFacturasListar varchar(max) = NULL
AS
BEGIN
    -- Active non-CFDI sales (tickets, sales notes) between the two dates.
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.ImporteISR AS ImPorteISR,
           F.ImporteRetIVA AS ImporteRetIVA,
           F.ImporteISSH AS ImporteISSH,
           F.ImporteIEPS AS ImporteIEPS,
           F.UUID AS UUID,
           F.SubTotalConDescuento AS SubTotal,
           F.Total AS Total,
           C.Nombre AS ClienteNombre,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           F.FechaSAT AS FechaSAT,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           F.idCondicionesPago AS idCondicionesPago,
           CP.CondicionesPago AS CondicionesPago,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario,
           F.RutaXML AS RutaXML,
           F.idFactura AS idFactura,
           CONVERT(bit, ISNULL(F.facturado,0)) AS Facturado,
           (SELECT ISNULL(F2.Serie,'') + CONVERT(varchar(20), F2.Folio) FROM Facturas F2 WHERE F2.idFactura = F.idNotaVenta AND F2.idFactura <> F.idFactura) AS FolioFacturaNotaVentaFacturada,
           V.Nombre AS Vendedor,
           F.idProcesoTempladora AS idProcesoTempladora,
           PT.ClaveProcesoTempladora AS ClaveProcesoTempladora,
           ISNULL(PT.Color, 0) AS Color,
           GC.GiroComercial AS GiroComercial,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           (SELECT V2.Nombre FROM Facturas F2 INNER JOIN Comisionista V2 ON V2.idComisionista = F2.idVendedor WHERE F2.idFactura = F.idDevolucion) AS VendedorDevolucion
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN ProcesoTempladora PT ON PT.idProcesoTempladora = F.idProcesoTempladora
      LEFT JOIN GiroComercial GC ON GC.idGiroComercial = C.idGiroComercial
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoDocumento,'') IN ('','0') OR F.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@idComisionista,'') IN ('','0') OR F.idVendedor = @idComisionista)
       AND F.Folio >= ISNULL(@FolioInicial,0)
       AND (ISNULL(@FolioFinal,0) = 0 OR F.Folio <= @FolioFinal)
       AND (ISNULL(@idCondicionesPago,0) = 0 OR F.idCondicionesPago = @idCondicionesPago)
       AND (ISNULL(@idUsuario,0) = 0 OR F.idUsuario = @idUsuario)
       AND (ISNULL(@idFacturasListar,'') = '' OR ',' + REPLACE(@idFacturasListar,' ','') + ',' LIKE '%,' + CONVERT(varchar(20), F.idFactura) + ',%')
       AND ISNULL(TD.esCFD,0) = 0
       AND (ISNULL(@Facturado,-1) = -1 OR ISNULL(F.facturado,0) = @Facturado)
       AND (ISNULL(@idProcesoTempladora,0) = 0 OR F.idProcesoTempladora = @idProcesoTempladora)
       AND (ISNULL(@idGiroComercial,0) = 0 OR C.idGiroComercial = @idGiroComercial)
     ORDER BY F.Fecha, F.Serie, F.Folio
END
GO

CREATE PROCEDURE dbo.SPVentasPorComisionista
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idComisionista int = NULL
AS
BEGIN
    -- Active sales of a sales agent (0 = all) between the two dates.
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.ImporteISR AS ImPorteISR,
           F.ImporteRetIVA AS ImporteRetIVA,
           F.ImporteISSH AS ImporteISSH,
           F.UUID AS UUID,
           F.SubTotalConDescuento AS SubTotal,
           F.Total AS Total,
           C.Nombre AS ClienteNombre,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           V.Nombre AS Vendedor,
           E.LogoTipo AS Logotipo,
           F.RutaXML AS RutaXML,
           F.FechaSAT AS FechaSAT,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idComisionista,'') IN ('','0') OR F.idVendedor = @idComisionista)
     ORDER BY V.Nombre, F.Fecha, F.Folio
END
GO

CREATE PROCEDURE dbo.SPCanceladasPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoDocumento varchar(250) = NULL
AS
BEGIN
    -- Documents cancelled between the two dates.
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.SubTotalConDescuento AS SubTotal,
           F.Total AS Total,
           C.Nombre AS ClienteNombre,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           F.FechaSAT AS FechaSAT,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS NombreCompleto,
           F.RutaXML AS RutaXML,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           F.FechaCancelacion AS FechaCancelacion,
           F.UUID AS UUID,
           F.RutaCertificado AS RutaCertificado,
           F.MotivoCancelacion AS MotivoCancelacion,
           V.CodigoComisionista AS CodigoComisionista,
           F.idFactura AS idFactura,
           F.idPAC AS idPAC,
           F.idUsuarioCancela AS idUsuarioCancela
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
     WHERE F.idEmpresa = @idEmpresa
       AND F.FechaCancelacion BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND F.Estatus = 'C'
       AND (ISNULL(@idTipoDocumento,'') IN ('','0') OR F.idTipoDocumento = @idTipoDocumento)
     ORDER BY F.FechaCancelacion, F.Serie, F.Folio
END
GO

CREATE PROCEDURE dbo.SPNotasCreditoCanceladasPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoDocumento varchar(250) = NULL
AS
BEGIN
    -- Credit notes cancelled between the two dates; the columns of SPCanceladasPorFecha.
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.SubTotalConDescuento AS SubTotal,
           F.Total AS Total,
           C.Nombre AS ClienteNombre,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           F.FechaSAT AS FechaSAT,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS NombreCompleto,
           F.RutaXML AS RutaXML,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           F.FechaCancelacion AS FechaCancelacion,
           F.UUID AS UUID,
           F.RutaCertificado AS RutaCertificado,
           F.MotivoCancelacion AS MotivoCancelacion,
           V.CodigoComisionista AS CodigoComisionista,
           F.idFactura AS idFactura,
           F.idPAC AS idPAC,
           F.idUsuarioCancela AS idUsuarioCancela
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
     WHERE F.idEmpresa = @idEmpresa
       AND F.FechaCancelacion BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND F.Estatus = 'C'
       AND (ISNULL(@idTipoDocumento,'') IN ('','0') OR F.idTipoDocumento = @idTipoDocumento)
       AND TD.TipoComprobante IN ('E','egreso')
     ORDER BY F.FechaCancelacion, F.Serie, F.Folio
END
GO

CREATE PROCEDURE dbo.SPSolicitudCancelacionesEmitidas
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @Estatus varchar(1) = NULL
AS
BEGIN
    -- Cancellation requests sent between the two dates, by request status.
    SELECT PC.FechaEnvio AS FechaEnvio,
           PC.Estatus AS Estatus,
           TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.SubTotalConDescuento AS SubTotal,
           F.Total AS Total,
           C.Nombre AS ClienteNombre,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           F.FechaSAT AS FechaSAT,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS NombreCompleto,
           F.RutaXML AS RutaXML,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           PC.UUID AS UUID,
           F.RutaCertificado AS RutaCertificado,
           ISNULL(PC.MotivoCancelacion, F.MotivoCancelacion) AS MotivoCancelacion,
           F.idFactura AS idFactura,
           PC.idPendienteCancelacion AS idPendienteCancelacionEmitidas
      FROM PendienteCancelacionEmitidas PC
      INNER JOIN Facturas F ON F.idFactura = PC.idFactura
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
     WHERE F.idEmpresa = @idEmpresa
       AND PC.FechaEnvio BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@Estatus,'') IN ('','0') OR PC.Estatus = @Estatus)
     ORDER BY PC.FechaEnvio
END
GO

CREATE PROCEDURE dbo.SPSolicitudCancelacionesRecibidas
    @idEmpresa int = NULL,
    @Estatus varchar(50) = NULL
AS
BEGIN
    -- Cancellation requests received for the company, by status (empty = all).
    SELECT PR.idPendienteCancelacionRecibida, PR.idEmpresa, PR.UUID, PR.RFCEmisor, ISNULL(PR.NombreEmisor, E.Nombre) AS EmisorNombre, PR.Total,
           PR.FechaSolicitud, PR.FechaRespuesta, PR.Estatus
      FROM PendienteCancelacionRecibidas PR
      LEFT JOIN Empresa E ON E.idEmpresa = PR.idEmpresa
     WHERE PR.idEmpresa = @idEmpresa AND (ISNULL(@Estatus,'') = '' OR PR.Estatus = @Estatus)
     ORDER BY PR.FechaSolicitud
END
GO

CREATE PROCEDURE dbo.SPContratosProximosVencer
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Sold lines whose contract ends between the two dates.
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.SubTotalConDescuento AS SubTotal,
           F.Total AS Total,
           C.Nombre AS ClienteNombre,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           F.FechaSAT AS FechaSAT,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           CP.CondicionesPago AS CondicionesPago,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario,
           F.RutaXML AS RutaXML,
           F.idFactura AS idFactura,
           P.Producto AS Producto,
           P.Identificador AS Identificador,
           FD.FechaInicialContrato AS FechaInicialContrato,
           FD.FechaFinalContrato AS FechaFinalContrato,
           FD.Cantidad AS Cantidad,
           FD.PrecioInicial AS PrecioInicial,
           FD.SubTotalSinDescuentoDetalle AS SubTotalSinDescuentoDetalle,
           FD.DescuentoDetalle AS DescuentoDetalle,
           FD.SubTotalConDescuentoDetalle AS SubTotalConDescuentoDetalle,
           FD.ImporteIVA AS IVADetalle,
           FD.TotalDetalle AS TotalDetalle,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE F.idEmpresa = @idEmpresa
       AND FD.FechaFinalContrato BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
     ORDER BY FD.FechaFinalContrato
END
GO

CREATE PROCEDURE dbo.SPVentasParaRutas
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoDocumento int = NULL,
    @idComisionista int = NULL,
    @Pagado int = NULL
AS
BEGIN
    -- Sold lines by route (sales agent) between the two dates; @Pagado 1 = paid, -1 = on credit (unpaid), 0 = all.
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           C.Nombre AS ClienteNombre,
           E.Nombre AS EmisorNombre,
           FD.Cantidad AS Cantidad,
           P.Producto AS Producto,
           FD.TotalDetalle AS Total,
           V.Nombre AS Vendedor,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoDocumento,0) = 0 OR F.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@idComisionista,0) = 0 OR F.idVendedor = @idComisionista)
       AND (ISNULL(@Pagado,0) = 0 OR (@Pagado = 1 AND dbo.fnFacturaTotalCobrado(F.idFactura) >= F.Total) OR (@Pagado = -1 AND dbo.fnFacturaTotalCobrado(F.idFactura) < F.Total))
     ORDER BY V.Nombre, F.Fecha, F.Folio
END
GO

CREATE PROCEDURE dbo.SPVentasGlobalesAgrupadasPorCliente
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    SELECT F.idCliente AS idCliente,
           C.Nombre AS Nombre,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SubTotalConDescuento AS SubTotalConDescuento,
           F.Total AS Total,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
     ORDER BY C.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPVentasProductosAgrupadasPorCliente
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    SELECT F.idCliente AS idCliente,
           C.Nombre AS Nombre,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           P.Producto AS Producto,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           FD.SubTotalConDescuentoDetalle AS SubTotalConDescuentoDetalle,
           FD.ImporteIVA AS ImporteIVA,
           FD.IEPS AS IEPS,
           FD.TotalDetalle AS TotalDetalle,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
     ORDER BY C.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPVentasProductosUnidadConversion
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           C.Nombre AS Nombre,
           C.RFC AS RFC,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           CP.CondicionesPago AS CondicionesPago,
           P.Identificador AS Identificador,
           P.Producto AS Producto,
           TP.TipoProducto AS Familia,
           UM.UnidadMedida AS Presentacion,
           ISNULL(PP.CantidadUnidadesIncluidas,1) AS Litros,
           P.PrecioCompra AS Costo,
           FD.Cantidad * ISNULL(P.PrecioCompra,0) AS CostoTotal,
           FD.Cantidad AS Cantidad,
           FD.Cantidad * ISNULL(PP.CantidadUnidadesIncluidas,1) AS LitrosVenta,
           FD.TotalDetalle AS TotalDetalle,
           E.Nombre AS EmisorNombre,
           V.Nombre AS Vendedor,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           FD.TotalDetalle AS Total,
           FD.SubTotalConDescuentoDetalle - FD.Cantidad * ISNULL(P.PrecioCompra,0) AS Utilidad
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN ProductoPresentacion PP ON PP.idProductoHijo = P.idProducto
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
     ORDER BY F.Fecha, F.Folio
END
GO

CREATE PROCEDURE dbo.SPComisionesPorFamilia
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idVendedor int = NULL,
    @idUsuario int = NULL,
    @idTipoProducto int = NULL,
    @idFacturasListar varchar(max) = NULL
AS
BEGIN
    SELECT V.Nombre AS Vendedor,
           TD.TipoDocumento AS TipoDocumento,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           P.Producto AS producto,
           FD.Cantidad AS Cantidad,
           FD.PrecioInicial AS PrecioOriginal,
           FD.PrecioFinal AS PrecioRealVenta,
           ISNULL(FD.PrecioCompra, P.PrecioCompra) AS PrecioCompra,
           FD.DescuentoDetalle AS DescuentoDetalle,
           FD.SubTotalConDescuentoDetalle AS TotalVenta,
           FD.SubTotalConDescuentoDetalle - FD.Cantidad * ISNULL(FD.PrecioCompra, ISNULL(P.PrecioCompra,0)) AS utilidad,
           ISNULL(V.Porcentaje,0) AS PorcentajeComision,
           (FD.SubTotalConDescuentoDetalle - FD.Cantidad * ISNULL(FD.PrecioCompra, ISNULL(P.PrecioCompra,0))) * ISNULL(V.Porcentaje,0) / 100 AS Comision,
           U.NombreCompleto AS NombreCompleto,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           F.idFactura AS idFactura
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idVendedor,0) = 0 OR F.idVendedor = @idVendedor)
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idUsuario,0) = 0 OR F.idUsuario = @idUsuario)
       AND (ISNULL(@idFacturasListar,'') = '' OR ',' + REPLACE(@idFacturasListar,' ','') + ',' LIKE '%,' + CONVERT(varchar(20), F.idFactura) + ',%')
     ORDER BY V.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPCostoDeLoVendido
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoProducto varchar(250) = NULL,
    @Ganancia int = NULL,
    @idAlmacen int = NULL,
    @idComisionista int = NULL,
    @idFacturasListar varchar(max) = NULL
AS
BEGIN
    -- Cost and margin of the lines sold between the two dates; @Ganancia 1 = with profit, -1 = at a loss, 0 = all (FillTipoReporte).
    SELECT P.Producto AS Producto,
           P.Identificador AS Identificador,
           P.Modelo AS Modelo,
           UM.UnidadMedida AS UnidadMedida,
           FD.Cantidad AS Cantidad,
           ISNULL(FD.PrecioCompra, P.PrecioCompra) AS PrecioCompra,
           FD.Cantidad * ISNULL(FD.PrecioCompra, ISNULL(P.PrecioCompra,0)) AS CostoSinIva,
           FD.Cantidad * ISNULL(FD.PrecioCompra, ISNULL(P.PrecioCompra,0)) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(F.idEmpresa) / 100) AS Costo,
           FD.SubTotalConDescuentoDetalle AS SubTotal,
           FD.ImporteIVA AS TotalIVA,
           FD.IEPS AS IEPS,
           FD.TotalDetalle AS TotalDetalle,
           FD.SubTotalConDescuentoDetalle - FD.Cantidad * ISNULL(FD.PrecioCompra, ISNULL(P.PrecioCompra,0)) AS Utilidad,
           V.Nombre AS Vendedor,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           F.idFactura AS idFactura
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,'') IN ('','0') OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
       AND (ISNULL(@idComisionista,0) = 0 OR F.idVendedor = @idComisionista)
       AND (ISNULL(@idFacturasListar,'') = '' OR ',' + REPLACE(@idFacturasListar,' ','') + ',' LIKE '%,' + CONVERT(varchar(20), F.idFactura) + ',%')
       AND (ISNULL(@Ganancia,0) = 0 OR (@Ganancia = 1 AND FD.SubTotalConDescuentoDetalle >= FD.Cantidad * ISNULL(P.PrecioCompra,0)) OR (@Ganancia = -1 AND FD.SubTotalConDescuentoDetalle < FD.Cantidad * ISNULL(P.PrecioCompra,0)))
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPReporteEspecialUtilidad
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    -- Each line sold: unit cost and price without and with VAT (the price without VAT is the line's subtotal after discount
    -- over the quantity, since PrecioFinal carries the taxes), the profit a piece and its percentage over the cost.
    SELECT P.Producto AS Producto,
           TP.TipoProducto AS Familia,
           P.Identificador AS Identificador,
           ISNULL(P.PrecioCompra,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(F.idEmpresa) / 100) AS CostoUnitarioConIVA,
           ISNULL(P.PrecioCompra,0) AS CostoUnitarioSinIVA,
           FD.SubTotalConDescuentoDetalle / NULLIF(FD.Cantidad,0) * (1 + ISNULL(FD.PorcientoIVA,0)) AS PrecioConIVA,
           FD.SubTotalConDescuentoDetalle / NULLIF(FD.Cantidad,0) AS PrecioSinIVA,
           FD.SubTotalConDescuentoDetalle / NULLIF(FD.Cantidad,0) - ISNULL(P.PrecioCompra,0) AS GananciaPieza,
           FD.Cantidad AS Cantidad,
           FD.Cantidad * ISNULL(P.PrecioCompra,0) AS CostoExtendido,
           FD.SubTotalConDescuentoDetalle AS VentaExtendida,
           FD.SubTotalConDescuentoDetalle - FD.Cantidad * ISNULL(P.PrecioCompra,0) AS UtilidadBruta,
           (FD.SubTotalConDescuentoDetalle / NULLIF(FD.Cantidad,0) - ISNULL(P.PrecioCompra,0)) * 100 / NULLIF(P.PrecioCompra,0) AS PorcientoUtilidad,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPProductosMasVendidos
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL,
    @idTipoDocumento int = NULL
AS
BEGIN
    SELECT C.Nombre AS Cliente,
           TD.TipoDocumento AS TipoDocumento,
           F.Folio AS Folio,
           F.Fecha AS fecha,
           P.Producto AS Producto,
           P.Identificador AS Identificador,
           P.Modelo AS Modelo,
           FD.Cantidad AS Cantidad,
           UM.UnidadMedida AS UnidadMedida,
           P.CodigoDeBarras AS CodigoDeBarras,
           FD.SubTotalConDescuentoDetalle AS SubTotal,
           FD.ImporteIVA AS IVA,
           FD.IEPS AS IEPS,
           FD.PorcientoIEPS AS PorcientoIEPS,
           FD.TotalDetalle AS Total,
           C.Calle AS Calle,
           C.NumeroExterior AS NumeroExterior,
           C.Colonia AS Colonia,
           C.Municipio AS Municipio,
           C.Estado AS Estado,
           C.CodigoPostal AS CodigoPostal,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           F.idCliente AS idCliente,
           FD.idProducto AS idProducto
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
       AND (ISNULL(@idTipoDocumento,0) = 0 OR F.idTipoDocumento = @idTipoDocumento)
     ORDER BY FD.Cantidad DESC
END
GO

CREATE PROCEDURE dbo.SPProductosMasVendidosNuevo
    @fechaInicial varchar(20) = NULL,
    @fechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL,
    @idTipoDocumento int = NULL
AS
BEGIN
    -- Products by quantity sold between the two dates.
    SELECT P.Producto, P.Identificador, P.Modelo, UM.UnidadMedida, P.CodigoDeBarras, SUM(FD.Cantidad) AS Cantidad, SUM(FD.TotalDetalle) AS Total,
           E.Nombre AS EmisorNombre, CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Facturas F
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      INNER JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE F.idEmpresa = @idEmpresa AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto) AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
     GROUP BY P.idProducto, P.Producto, P.Identificador, P.Modelo, UM.UnidadMedida, P.CodigoDeBarras, E.Nombre
     ORDER BY SUM(FD.Cantidad) DESC
END
GO

CREATE PROCEDURE dbo.SPVentasProductosConExistencia
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idTipoProducto int = NULL
AS
BEGIN
    SELECT TD.TipoDocumento AS TipoDocumento,
           P.Producto AS Producto,
           P.Identificador AS identificador,
           FD.Cantidad AS Cantidad,
           P.Existencia AS Existencia,
           FD.TotalDetalle AS Total,
           E.Nombre AS EmisorNombre,
           E.Alias AS Alias,
           E.LogoTipo AS Logotipo,
           TP.TipoProducto AS Familia,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPReportePuntoVentaProductosVendidos
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idUsuario int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    SELECT TD.TipoDocumento AS TipoDocumento,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           P.Producto AS Producto,
           P.Identificador AS identificador,
           FD.Cantidad AS Cantidad,
           P.Existencia AS Existencia,
           P.Minimo AS Minimo,
           FD.TotalDetalle AS Total,
           U.NombreCompleto AS Usuario,
           E.Nombre AS EmisorNombre,
           E.Alias AS Alias,
           E.LogoTipo AS Logotipo,
           FD.idProductoSeries AS NoSeries,
           TP.TipoProducto AS Familia,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idUsuario,0) = 0 OR F.idUsuario = @idUsuario)
     ORDER BY F.Fecha, F.Folio
END
GO

CREATE PROCEDURE dbo.SPVentasArtesanos
    @RFCCliente varchar(250) = NULL
AS
BEGIN
    SELECT PR.CodigoProveedor AS CodigoProveedor,
           P.Identificador AS Identificador,
           P.Producto AS Producto,
           P.PrecioCompra AS Costo,
           P.Existencia AS Existencia,
           C.Nombre AS Cliente,
           FD.TotalDetalle AS Venta
      FROM Facturas F
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN Proveedor PR ON PR.idProveedor = P.idProveedor
     WHERE (ISNULL(@RFCCliente,'') = '' OR C.RFC = @RFCCliente)
       AND ISNULL(F.Estatus,'A') = 'A'
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPClientesSinVentas
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Clients with no active sale between the two dates, with their last sale.
    SELECT C.idCliente AS idCliente,
           C.Nombre AS Nombre,
           (SELECT MAX(F.Fecha) FROM Facturas F WHERE F.idCliente = C.idCliente AND ISNULL(F.Estatus,'A') = 'A') AS FechaUltimaVenta,
           (SELECT TOP 1 F.Total FROM Facturas F WHERE F.idCliente = C.idCliente AND ISNULL(F.Estatus,'A') = 'A' ORDER BY F.Fecha DESC) AS TotalUltimaVenta,
           C.Telefonos AS Telefonos,
           C.email AS email,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Cliente C
      LEFT JOIN Empresa E ON E.idEmpresa = C.idEmpresa
     WHERE C.idEmpresa = @idEmpresa
       AND ISNULL(C.Estatus,'A') = 'A'
       AND NOT EXISTS (SELECT 1 FROM Facturas F WHERE F.idCliente = C.idCliente AND ISNULL(F.Estatus,'A') = 'A' AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59')
     ORDER BY C.Nombre
END
GO

CREATE PROCEDURE dbo.SPClientesNuevos
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Sales to the clients registered between the two dates.
    SELECT F.Fecha AS fecha,
           TD.TipoDocumento AS TipoDocumento,
           ISNULL(F.Serie,'') + CONVERT(varchar(20), F.Folio) AS folio,
           F.Total AS total,
           C.Nombre AS Nombre,
           F.Estatus AS Estatus,
           (SELECT MAX(F2.Fecha) FROM Facturas F2 WHERE F2.idCliente = C.idCliente) AS Ultima,
           U.NombreCompleto AS NombreCompleto,
           CN.Canal AS Canal,
           dbo.fnFacturaTotalCobrado(F.idFactura) AS Column1
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN Canal CN ON CN.idCanal = C.idCanal
     WHERE F.idEmpresa = @idEmpresa
       AND C.FechaRegistro BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
     ORDER BY C.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPreporteMejoresClientes
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Clients by amount bought between the two dates.
    SELECT E.Nombre AS EmisorNombre, C.Nombre AS Cliente, C.RFC AS RFc, C.Telefonos, SUM(F.Total) AS Ventas,
           SUM(F.Total) - SUM(dbo.fnFacturaTotalCobrado(F.idFactura)) AS Saldo,
           CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM Facturas F
      INNER JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE F.idEmpresa = @idEmpresa AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(F.Estatus,'A') = 'A'
     GROUP BY E.Nombre, C.idCliente, C.Nombre, C.RFC, C.Telefonos
     ORDER BY SUM(F.Total) DESC
END
GO

CREATE PROCEDURE dbo.SPReporteVentasCliente
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @Importe int = NULL
AS
BEGIN
    -- Sales per client and document type between the two dates, clients that bought at least @Importe.
    SELECT TD.TipoDocumento, C.RFC, C.Nombre, COUNT(*) AS Conteo, SUM(F.Total) AS Total, MAX(F.Fecha) AS UltimaVenta,
           E.Nombre AS EmisorNombre, E.Alias, E.LogoTipo AS Logotipo, CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Facturas F
      INNER JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE F.idEmpresa = @idEmpresa AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(F.Estatus,'A') = 'A'
     GROUP BY TD.TipoDocumento, C.idCliente, C.RFC, C.Nombre, E.Nombre, E.Alias, E.LogoTipo
    HAVING SUM(F.Total) >= ISNULL(@Importe,0)
     ORDER BY SUM(F.Total) DESC
END
GO

CREATE PROCEDURE dbo.SPEstadisticaVentas
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoDocumento int = NULL
AS
BEGIN
    -- Monthly sales totals between the two dates.
    SELECT YEAR(F.Fecha) AS [Año], MONTH(F.Fecha) AS Mes, SUM(F.Total) AS Total,
           CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Facturas F
     WHERE F.idEmpresa = @idEmpresa AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoDocumento,0) = 0 OR F.idTipoDocumento = @idTipoDocumento)
     GROUP BY YEAR(F.Fecha), MONTH(F.Fecha)
     ORDER BY YEAR(F.Fecha), MONTH(F.Fecha)
END
GO

CREATE PROCEDURE dbo.SPVentasPorFamiliaAgrupado
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    -- Sales per product family between the two dates; Cobrado counts the lines of fully paid documents.
    SELECT P.idTipoProducto AS IdTipoProducto, P.idAlmacen, TP.TipoProducto, SUM(FD.TotalDetalle) AS Total,
           SUM(CASE WHEN dbo.fnFacturaTotalCobrado(F.idFactura) >= F.Total THEN FD.TotalDetalle ELSE 0 END) AS Cobrado,
           CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM Facturas F
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      INNER JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
     WHERE F.idEmpresa = @idEmpresa AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto) AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
     GROUP BY P.idTipoProducto, P.idAlmacen, TP.TipoProducto
     ORDER BY TP.TipoProducto
END
GO

CREATE PROCEDURE dbo.SPCorteZTicket
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idMetodoPago int = NULL,
    @idCondicionesPago int = NULL,
    @idTipoDocumento int = NULL,
    @idUsuario int = NULL
AS
BEGIN
    -- Z cut: the active documents of the period with what was collected on each.
    SELECT F.idFactura AS idFactura,
           F.Fecha AS Fecha,
           C.Nombre AS Nombre,
           C.RFC AS RFC,
           TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           dbo.fnFacturaTotalCobrado(F.idFactura) AS Cobrado,
           F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) AS Saldo,
           F.Total AS Total,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           CP.CondicionesPago AS CondicionesPago,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo,
           CONVERT(bit, ISNULL(F.facturado,0)) AS Facturado,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idMetodoPago,0) = 0 OR F.idMetodoPago = CONVERT(varchar(10), @idMetodoPago))
       AND (ISNULL(@idCondicionesPago,0) = 0 OR F.idCondicionesPago = @idCondicionesPago)
       AND (ISNULL(@idTipoDocumento,0) = 0 OR F.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@idUsuario,0) = 0 OR F.idUsuario = @idUsuario)
     ORDER BY F.Fecha, F.Folio
END
GO

CREATE PROCEDURE dbo.SPCorteZTicket33
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idFormaPago varchar(250) = NULL,
    @idCondicionesPago varchar(250) = NULL,
    @idTipoDocumento varchar(250) = NULL,
    @idUsuario varchar(250) = NULL
AS
BEGIN
    -- Z cut (CFDI 3.3 form of payment): the columns of SPCorteZTicket.
    SELECT F.idFactura AS idFactura,
           F.Fecha AS Fecha,
           C.Nombre AS Nombre,
           C.RFC AS RFC,
           TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           dbo.fnFacturaTotalCobrado(F.idFactura) + ISNULL(OC.Cobrado,0) AS Cobrado,
           F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) - ISNULL(OC.Cobrado,0) AS Saldo,
           F.Total AS Total,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           CP.CondicionesPago AS CondicionesPago,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo,
           CONVERT(bit, ISNULL(F.facturado,0)) AS Facturado,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      -- what was paid at the till too (received less change; a sale on credit, PPD, pays nothing there)
      LEFT JOIN (SELECT idFactura, SUM(ISNULL(Recibido, Importe) - ISNULL(Cambio,0)) AS Cobrado FROM OperacionCaja
                  WHERE Operacion = 'Cobro en caja' AND ISNULL(idMetodoPago,'') <> 'PPD' GROUP BY idFactura) OC ON OC.idFactura = F.idFactura
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idFormaPago,'') IN ('','0') OR F.idFormaPago = @idFormaPago)
       AND (ISNULL(@idCondicionesPago,'') IN ('','0') OR F.idCondicionesPago = @idCondicionesPago)
       AND (ISNULL(@idTipoDocumento,'') IN ('','0') OR F.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@idUsuario,'') IN ('','0') OR F.idUsuario = @idUsuario)
     ORDER BY F.Fecha, F.Folio
END
GO

CREATE PROCEDURE dbo.SPOperacionesCaja
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idUsuario int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Cash summary of the period: what each payment brought in (received less change, signed), per form of payment;
    -- sales on credit terms, and payments of credits (operations other than the till's own sales), per form of payment.
    SELECT SUM(CASE WHEN OC.idFormaPago = '01' AND OC.Operacion = 'Cobro en caja' THEN (ISNULL(OC.Recibido, OC.Importe) - ISNULL(OC.Cambio,0)) * ISNULL(OC.Multiplicador,1) ELSE 0 END) AS Efectivo,
           SUM(CASE WHEN OC.idFormaPago = '02' AND OC.Operacion = 'Cobro en caja' THEN (ISNULL(OC.Recibido, OC.Importe) - ISNULL(OC.Cambio,0)) * ISNULL(OC.Multiplicador,1) ELSE 0 END) AS Cheque,
           SUM(CASE WHEN OC.idFormaPago IN ('04','28') AND OC.Operacion = 'Cobro en caja' THEN (ISNULL(OC.Recibido, OC.Importe) - ISNULL(OC.Cambio,0)) * ISNULL(OC.Multiplicador,1) ELSE 0 END) AS Tarjetas,
           SUM(CASE WHEN CP.CondicionesPago LIKE '%CR_DITO%' THEN (ISNULL(OC.Recibido, OC.Importe) - ISNULL(OC.Cambio,0)) * ISNULL(OC.Multiplicador,1) ELSE 0 END) AS Creditos,
           SUM(CASE WHEN OC.Operacion <> 'Cobro en caja' AND OC.idFormaPago = '01' THEN (ISNULL(OC.Recibido, OC.Importe) - ISNULL(OC.Cambio,0)) * ISNULL(OC.Multiplicador,1) ELSE 0 END) AS PagoCreditosEfectivo,
           SUM(CASE WHEN OC.Operacion <> 'Cobro en caja' AND OC.idFormaPago = '02' THEN (ISNULL(OC.Recibido, OC.Importe) - ISNULL(OC.Cambio,0)) * ISNULL(OC.Multiplicador,1) ELSE 0 END) AS PagoCreditosCheque,
           SUM(CASE WHEN OC.Operacion <> 'Cobro en caja' AND OC.idFormaPago IN ('04','28') THEN (ISNULL(OC.Recibido, OC.Importe) - ISNULL(OC.Cambio,0)) * ISNULL(OC.Multiplicador,1) ELSE 0 END) AS PagoCreditosTarjeta,
           SUM(ISNULL(OC.RecibidoUSD,0)) AS Dolares,
           MAX(ISNULL(OC.TipoCambio,0)) AS TipoCambio,
           MAX(U.NombreCompleto) AS Usuario,
           CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM OperacionCaja OC
      LEFT JOIN Usuarios U ON U.idUsuario = OC.idUsuario
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = OC.idCondicionesPago
     WHERE (ISNULL(@idEmpresa,0) = 0 OR OC.idEmpresa = @idEmpresa) AND OC.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@idUsuario,0) = 0 OR OC.idUsuario = @idUsuario)
END
GO

CREATE PROCEDURE dbo.SPOperacionesCajaPorFecha33
    @fechaIni varchar(20) = NULL,
    @fechaFin varchar(20) = NULL,
    @Operacion varchar(250) = NULL,
    @idUsuario int = NULL,
    @idFormaPago varchar(250) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- The cash operations of the period (for the cash report): one row per operation.
    SELECT OC.idOperacionCaja, OC.Fecha, OC.Operacion, OC.NotaVenta, F.Serie, CONVERT(varchar(20), F.Folio) AS Folio, MP.MetodoPago, OC.idFactura, OC.idFormaPago, FP.FormaPago, OC.idMetodoPago, OC.idCondicionesPago,
           OC.Importe, OC.Multiplicador, OC.Importe * ISNULL(OC.Multiplicador,1) AS ImporteNeto, OC.Recibido, OC.Cambio, OC.RecibidoUSD, OC.TipoCambio, OC.Moneda,
           OC.idUsuario, U.NombreCompleto AS Usuario, E.Nombre AS EmisorNombre, E.Alias, E.LogoTipo AS Logotipo,
           CONVERT(datetime, @fechaIni) AS FechaInicial, CONVERT(datetime, @fechaFin) AS FechaFinal
      FROM OperacionCaja OC
      LEFT JOIN Usuarios U ON U.idUsuario = OC.idUsuario
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = OC.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = OC.idMetodoPago
      LEFT JOIN Facturas F ON F.idFactura = OC.idFactura
      LEFT JOIN Empresa E ON E.idEmpresa = OC.idEmpresa
     WHERE OC.idEmpresa = @idEmpresa AND OC.Fecha BETWEEN @fechaIni AND @fechaFin + ' 23:59:59'
       AND (ISNULL(@Operacion,'') IN ('','0') OR OC.Operacion = @Operacion)
       AND (ISNULL(@idUsuario,0) = 0 OR OC.idUsuario = @idUsuario)
       AND (ISNULL(@idFormaPago,'') IN ('','0') OR OC.idFormaPago = @idFormaPago)
     ORDER BY OC.Fecha
END
GO

CREATE PROCEDURE dbo.SPCuentaTicket
    @idTicket int = NULL
AS
BEGIN
    -- The bill of a pending ticket.
    SELECT E.Alias AS Alias,
           E.LogoTipo AS Logotipo,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           V.Nombre AS NombreVendedor,
           T.NombreTicket AS NombreTicket,
           CONVERT(varchar(20), T.FechaSAT, 103) AS FechaSAT,
           T.CantidadLetras AS CantidadLetras,
           CONVERT(varchar(10), T.Fecha, 103) AS Fecha,
           TDT.Producto AS Producto,
           CONVERT(varchar(20), TDT.Cantidad) AS Cantidad,
           CONVERT(varchar(20), TDT.PrecioFinal) AS PrecioFinal
      FROM TicketPendiente T
      INNER JOIN TicketPendienteDetalle TDT ON TDT.idTicketPendiente = T.idTicketPendiente
      LEFT JOIN Empresa E ON E.idEmpresa = T.idEmpresa
      LEFT JOIN Comisionista V ON V.idComisionista = T.idComisionista
     WHERE T.idTicketPendiente = @idTicket
END
GO

CREATE PROCEDURE dbo.SPBilletes
AS
BEGIN
    -- The last cash count (notes and coins) recorded.
    SELECT TOP 1 MilCantidad, MilTotal, QuinientosCantidad, QuinientosTotal, DoscientosCantidad, DoscientosTotal, CienCantidad, CienTotal,
           CincuentaCantidad, CincuentaTotal, VeinteCantidad, VeinteTotal, DiezCantidad, DiezTotal, CincoCantidad, CincoTotal, DosCantidad, DosTotal,
           UnoCantidad, UnoTotal, [50CtvCantidad], [50CtvTotal], [20CtvCantidad], [20CtvTotal],
           [50CtvCantidad] AS [_50CtvCantidad], [50CtvTotal] AS [_50CtvTotal], [20CtvCantidad] AS [_20CtvCantidad], [20CtvTotal] AS [_20CtvTotal]
      FROM Billetes
     ORDER BY idBillete DESC
END
GO

CREATE PROCEDURE dbo.SPMedicamentosReceta
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL
AS
BEGIN
    -- Prescription medicines sold between the two dates.
    SELECT 'VENTA' AS Operacion,
           F.Fecha AS fecha,
           P.Producto AS Denominacion,
           P.Modelo AS Presentacion,
           FR.Cantidad AS Cantidad,
           UM.UnidadMedida AS UnidadMedida,
           D.Nombre AS Nombre,
           D.Direccion AS Direccion,
           D.Cedula AS Cedula,
           FR.NumeroReceta AS NumeroReceta,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM FacturasDetalleReceta FR
      INNER JOIN Facturas F ON F.idFactura = FR.idFactura
      LEFT JOIN Productos P ON P.idProducto = FR.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN Doctores D ON D.idDoctor = FR.idDoctor
     WHERE F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
     ORDER BY F.Fecha
END
GO

CREATE PROCEDURE dbo.SPCobros
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idFormaPago varchar(250) = NULL,
    @NumDoc varchar(250) = NULL,
    @Filtro int = NULL,
    @idComisionista int = NULL,
    @idTipoDocumento int = NULL,
    @idCuentaBanco int = NULL,
    @idCondicionesPago int = NULL,
    @idCliente int = NULL,
    @idUsuario int = NULL,
    @idCobrador int = NULL
AS
BEGIN
    -- Payments received in the period, by deposit date (@Filtro 1) or by capture date (@Filtro 2, whose final date is already the day after).
    SELECT CONVERT(bit, ISNULL(CB.Verificado,0)) AS Verificado,
           CB.Fecha AS FechaCobro,
           F.Fecha AS Fecha,
           CB.FechaCaptura AS FechaCaptura,
           C.CodigoCliente AS CodigoCliente,
           C.Nombre AS Nombre,
           F.idFactura AS idFactura,
           TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.UUID AS UUID,
           CB.NumeroDocumento AS NumeroDocumento,
           CB.Observaciones AS Observaciones,
           ISNULL(FP.FormaPago, CB.idFormaPago) AS Operacion,
           B.Banco AS Banco,
           CTA.NumeroCuenta AS NumeroCuenta,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.SubTotalConDescuento AS SubTotal,
           F.ImporteIVA AS ImporteIVA,
           F.ImporteIEPS AS ImporteIEPS,
           F.Total AS Total,
           CB.Cantidad AS Cantidad,
           F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) AS Saldo,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           CB.idUsuario AS idUsuario,
           U.NombreCompleto AS NombreCompleto,
           F.idUsuario AS idUsuarioFactura,
           UF.NombreCompleto AS UsuarioFactura,
           V.Nombre AS Vendedor,
           CB.RutaComprobante AS RutaComprobante,
           CB.idCobro AS idCobro,
           CASE WHEN ISNULL(@Filtro,1) = 1 THEN 'Fecha de depósito' ELSE 'Fecha de captura' END AS CualFecha,
           CONVERT(bit, ISNULL(F.facturado,0)) AS Facturado,
           (SELECT ISNULL(F2.Serie,'') + CONVERT(varchar(20), F2.Folio) FROM Facturas F2 WHERE F2.idFactura = F.idNotaVenta AND F2.idFactura <> F.idFactura) AS FolioFacturaNotaVentaFacturada,
           CO.Nombre AS Cobrador,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Cobros CB
      INNER JOIN Facturas F ON F.idFactura = CB.idFactura
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = CB.idUsuario
      LEFT JOIN Usuarios UF ON UF.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN Comisionista CO ON CO.idComisionista = CB.idCobrador
      LEFT JOIN Bancos B ON B.idBanco = CB.idBanco
      LEFT JOIN CuentasBancos CTA ON CTA.idCuentaBanco = CB.idCuentaBanco
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = CB.idFormaPago
     WHERE F.idEmpresa = @idEmpresa
       AND ((ISNULL(@Filtro,1) = 1 AND CB.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59') OR (@Filtro = 2 AND CB.FechaCaptura >= @FechaInicial AND CB.FechaCaptura < @FechaFinal))
       AND (ISNULL(@idFormaPago,'') IN ('','0') OR CB.idFormaPago = @idFormaPago)
       AND (ISNULL(@NumDoc,'') = '' OR CB.NumeroDocumento LIKE '%' + @NumDoc + '%')
       AND (ISNULL(@idComisionista,0) = 0 OR F.idVendedor = @idComisionista)
       AND (ISNULL(@idTipoDocumento,0) = 0 OR F.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@idCuentaBanco,0) = 0 OR CB.idCuentaBanco = @idCuentaBanco)
       AND (ISNULL(@idCondicionesPago,0) = 0 OR F.idCondicionesPago = @idCondicionesPago)
       AND (ISNULL(@idCliente,0) = 0 OR F.idCliente = @idCliente)
       AND (ISNULL(@idUsuario,0) = 0 OR CB.idUsuario = @idUsuario)
       AND (ISNULL(@idCobrador,0) = 0 OR CB.idCobrador = @idCobrador)
     ORDER BY CB.Fecha, F.Folio
END
GO

CREATE PROCEDURE dbo.SPFacturasPorCobrarGeneral
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idCliente int = NULL,
    @idTipoDocumento int = NULL,
    @idComisionista int = NULL,
    @idFacturasListar varchar(max) = NULL,
    @idFormaPago varchar(50) = NULL,
    @idMetodoPago varchar(50) = NULL,
    @idCondicionesPago int = NULL,
    @idUsuario int = NULL,
    @Serie varchar(50) = NULL,
    @Localidad varchar(50) = NULL
AS
BEGIN
    -- Documents of the period with a balance still to collect.
    SELECT F.idFactura AS idFactura,
           F.Fecha AS Fecha,
           C.Nombre AS Nombre,
           C.RFC AS RFC,
           TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           dbo.fnFacturaTotalCobrado(F.idFactura) AS Cobrado,
           F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) AS Saldo,
           F.Total AS Total,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           CP.CondicionesPago AS CondicionesPago,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo,
           DATEDIFF(day, F.Fecha, GETDATE()) AS Dias,
           DATEADD(day, ISNULL(C.DiasCredito,0), F.Fecha) AS Vencimiento,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           F.RutaXML AS RutaXML,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario,
           V.Nombre AS Vendedor,
           F.UUID AS UUID,
           C.email AS eMail,
           F.idCliente AS idCliente,
           E.RFC AS RFCEmisor,
           M.Abreviatura AS Abreviatura,
           CONVERT(varchar(20), F.idObra) AS ControlObra,
           O.Descripcion AS Obra
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN Obras O ON O.idObra = F.idObra
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) > 0.009
       AND (ISNULL(@idCliente,0) = 0 OR F.idCliente = @idCliente)
       AND (ISNULL(@idTipoDocumento,0) = 0 OR F.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@idComisionista,0) = 0 OR F.idVendedor = @idComisionista)
       AND (ISNULL(@idFacturasListar,'') = '' OR ',' + REPLACE(@idFacturasListar,' ','') + ',' LIKE '%,' + CONVERT(varchar(20), F.idFactura) + ',%')
       AND (ISNULL(@idFormaPago,'') IN ('','0') OR F.idFormaPago = @idFormaPago)
       AND (ISNULL(@idMetodoPago,'') IN ('','0') OR F.idMetodoPago = @idMetodoPago)
       AND (ISNULL(@idCondicionesPago,0) = 0 OR F.idCondicionesPago = @idCondicionesPago)
       AND (ISNULL(@idUsuario,0) = 0 OR F.idUsuario = @idUsuario)
       AND (ISNULL(@Serie,'') = '' OR F.Serie = @Serie)
       AND (ISNULL(@Localidad,'') = '' OR ISNULL(C.Localidad,'') LIKE @Localidad)
     ORDER BY C.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPFacturasPorCobrarGeneralServicentro
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idCliente int = NULL,
    @idTipoDocumento int = NULL,
    @idComisionista int = NULL,
    @idFacturasListar varchar(max) = NULL,
    @idFormaPago varchar(50) = NULL,
    @idMetodoPago varchar(50) = NULL,
    @idCondicionesPago int = NULL,
    @idUsuario int = NULL,
    @Serie varchar(50) = NULL,
    @Localidad varchar(50) = NULL
AS
BEGIN
    -- Documents of the period with a balance still to collect.
    SELECT F.idFactura AS idFactura,
           F.Fecha AS Fecha,
           C.Nombre AS Nombre,
           C.RFC AS RFC,
           TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           dbo.fnFacturaTotalCobrado(F.idFactura) AS Cobrado,
           F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) AS Saldo,
           F.Total AS Total,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           CP.CondicionesPago AS CondicionesPago,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo,
           DATEDIFF(day, F.Fecha, GETDATE()) AS Dias,
           DATEADD(day, ISNULL(C.DiasCredito,0), F.Fecha) AS Vencimiento,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           F.RutaXML AS RutaXML,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario,
           V.Nombre AS Vendedor,
           F.UUID AS UUID,
           C.email AS eMail,
           F.idCliente AS idCliente,
           E.RFC AS RFCEmisor,
           M.Abreviatura AS Abreviatura,
           P.Producto AS Producto,
           FD.TotalDetalle AS TotalDetalle
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN Obras O ON O.idObra = F.idObra
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) > 0.009
       AND (ISNULL(@idCliente,0) = 0 OR F.idCliente = @idCliente)
       AND (ISNULL(@idTipoDocumento,0) = 0 OR F.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@idComisionista,0) = 0 OR F.idVendedor = @idComisionista)
       AND (ISNULL(@idFacturasListar,'') = '' OR ',' + REPLACE(@idFacturasListar,' ','') + ',' LIKE '%,' + CONVERT(varchar(20), F.idFactura) + ',%')
       AND (ISNULL(@idFormaPago,'') IN ('','0') OR F.idFormaPago = @idFormaPago)
       AND (ISNULL(@idMetodoPago,'') IN ('','0') OR F.idMetodoPago = @idMetodoPago)
       AND (ISNULL(@idCondicionesPago,0) = 0 OR F.idCondicionesPago = @idCondicionesPago)
       AND (ISNULL(@idUsuario,0) = 0 OR F.idUsuario = @idUsuario)
       AND (ISNULL(@Serie,'') = '' OR F.Serie = @Serie)
       AND (ISNULL(@Localidad,'') = '' OR ISNULL(C.Localidad,'') LIKE @Localidad)
     ORDER BY C.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPMovimientosCliente
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idCliente varchar(250) = NULL,
    @TipoComprobante varchar(250) = NULL,
    @idTipoDocumento varchar(250) = NULL
AS
BEGIN
    -- A client's statement: its documents of the period with what was collected on each payment.
    SELECT F.idFactura, F.Fecha, C.Nombre, C.RFC, TD.TipoDocumento, F.Serie, F.Folio,
           CASE WHEN ISNULL(TD.TipoComprobante,'I') IN ('E','egreso') THEN 0 ELSE F.Total END AS TotalFacturas,
           CASE WHEN ISNULL(TD.TipoComprobante,'I') IN ('E','egreso') THEN F.Total ELSE 0 END AS TotalEgresos,
           F.Total, dbo.fnFacturaTotalCobrado(F.idFactura) AS Cobrado, F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) AS Saldo,
           CB.Fecha AS FechaPago, ISNULL(FP.FormaPago, CB.idFormaPago) AS Operacion, B.Banco, CB.Cantidad AS Pago, CB.NumeroDocumento AS DocumentoPago,
           E.Nombre AS EmisorNombre, E.LogoTipo AS Logotipo, DATEDIFF(day, F.Fecha, GETDATE()) AS Dias,
           CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal, F.RutaXML,
           CONVERT(varchar(20), F.idObra) AS ControlObra, O.Descripcion AS Obra
      FROM Facturas F
      INNER JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cobros CB ON CB.idFactura = F.idFactura
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = CB.idFormaPago
      LEFT JOIN Bancos B ON B.idBanco = CB.idBanco
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Obras O ON O.idObra = F.idObra
     WHERE F.idEmpresa = @idEmpresa AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idCliente,'') IN ('','0') OR F.idCliente = @idCliente)
       AND (ISNULL(@idTipoDocumento,'') IN ('','0') OR F.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@TipoComprobante,'') IN ('','0') OR TD.TipoComprobante = @TipoComprobante)
     ORDER BY C.Nombre, F.Fecha, F.Folio, CB.Fecha
END
GO

CREATE PROCEDURE dbo.SPFacturasPendientesComplementoPago
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- PPD invoices of the period with payments received and no active payment complement relating them.
    -- ImportePagado is what complements already cover (none here): the final payment settles Total - ImportePagado.
    SELECT F.idFactura, F.Fecha, TD.TipoDocumento, F.Serie, F.Folio, F.UUID, C.Nombre AS Cliente, C.RFC, F.Total,
           0 AS ImportePagado, F.Total AS Saldo, F.RutaXML,
           E.Nombre AS EmisorNombre, E.RFC AS RFCEmisor, CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM Facturas F
      INNER JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE F.idEmpresa = @idEmpresa AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(F.Estatus,'A') = 'A'
       AND F.idMetodoPago = 'PPD' AND dbo.fnFacturaTotalCobrado(F.idFactura) > 0
       AND NOT EXISTS (SELECT 1 FROM FacturasComplementoPagosDetalle PD INNER JOIN FacturasComplementoPagos CPG ON CPG.idComplementoPago = PD.idComplementoPago
                        INNER JOIN Facturas FC ON FC.idFactura = CPG.idFactura
                       WHERE PD.idFacturaRelacionada = F.idFactura AND ISNULL(FC.Estatus,'A') = 'A')
     ORDER BY F.Fecha, F.Folio
END
GO

CREATE PROCEDURE dbo.SPComprobantesPagoEmitidosYCancelados
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @Estatus varchar(1) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Payment complements issued in the period, active (A) or cancelled (C).
    SELECT E.Nombre AS EmisorNombre,
           C.Nombre AS Cliente,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           F.Fecha AS Fecha,
           F.UUID AS UUID,
           CPG.FechaPago AS FechaPago,
           CPG.NumOperacion AS NumOperacion,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           CPG.Monto AS Monto,
           PD.UUID AS UUIDRelacionado,
           PD.idMetodoDePagoDR AS MetodoPago,
           PD.ImpPagado AS ImpPagado,
           F.RutaXML AS RutaXML,
           F.Estatus AS Estatus,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           F.idFactura AS idFactura
      FROM Facturas F
      INNER JOIN FacturasComplementoPagos CPG ON CPG.idFactura = F.idFactura
      LEFT JOIN FacturasComplementoPagosDetalle PD ON PD.idComplementoPago = CPG.idComplementoPago
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = CPG.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = PD.idMetodoDePagoDR
     WHERE (ISNULL(@idEmpresa,0) = 0 OR F.idEmpresa = @idEmpresa)
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@Estatus,'') = '' OR ISNULL(F.Estatus,'A') = @Estatus)
     ORDER BY F.Fecha, F.Folio
END
GO

CREATE PROCEDURE dbo.SPMovimientosCuenta
    @idCuentaBanco int = NULL,
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idBanco int = NULL
AS
BEGIN
    -- Deposits and withdrawals of a bank account in the period, with the running balance (the account's balance less the later movements) and the cheques still in transit.
    SELECT B.Banco, CTA.NumeroCuenta, MC.Fecha, ISNULL(MC.Deposito,0) AS Deposito, ISNULL(MC.Retiro,0) AS Retiro,
           ISNULL(CTA.Saldo,0) - (SELECT ISNULL(SUM(ISNULL(M2.Deposito,0) - ISNULL(M2.Retiro,0)),0) FROM MovimientosCuentaBanco M2
                                   WHERE M2.idCuentaBanco = MC.idCuentaBanco AND (M2.Fecha > MC.Fecha OR (M2.Fecha = MC.Fecha AND M2.idMovimientoCuentaBanco > MC.idMovimientoCuentaBanco))) AS Saldo,
           (SELECT ISNULL(SUM(CT.Importe),0) FROM ChequesTransito CT WHERE CT.idCuentaBanco = MC.idCuentaBanco AND ISNULL(CT.Cobrado,0) = 0) AS ChequesTransito,
           MC.Observaciones, CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM MovimientosCuentaBanco MC
      INNER JOIN CuentasBancos CTA ON CTA.idCuentaBanco = MC.idCuentaBanco
      LEFT JOIN Bancos B ON B.idBanco = CTA.idBanco
     WHERE MC.idCuentaBanco = @idCuentaBanco AND MC.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
     ORDER BY MC.Fecha, MC.idMovimientoCuentaBanco
END
GO

CREATE PROCEDURE dbo.SPObrasMovimientosCuenta
    @idCuentaBanco int = NULL,
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idBanco int = NULL
AS
BEGIN
    -- Bank movements of the period tied to works: expenses paid from the account.
    SELECT B.Banco, CTA.NumeroCuenta, OG.Fecha, 0 AS Deposito, ISNULL(OGD.Importe,0) AS Retiro, OGD.Observaciones, O.Descripcion AS Obra, PR.Nombre AS Proveedor,
           CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM ObrasGastoDetalle OGD
      INNER JOIN ObrasGasto OG ON OG.idObraGasto = OGD.idObraGasto
      INNER JOIN CuentasBancos CTA ON CTA.idCuentaBanco = OGD.idCuentaBanco
      LEFT JOIN Bancos B ON B.idBanco = CTA.idBanco
      LEFT JOIN Obras O ON O.idObra = OG.idObra
      LEFT JOIN Proveedor PR ON PR.idProveedor = OGD.idProveedor
     WHERE OGD.idCuentaBanco = @idCuentaBanco AND OG.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(OG.Estatus,'A') = 'A'
     ORDER BY OG.Fecha
END
GO

CREATE PROCEDURE dbo.SPCompra
    @idCompra int = NULL
AS
BEGIN
    -- One purchase with its lines, for printing.
    SELECT CM.idCompra AS idCompra,
           CM.idEmpresa AS idEmpresa,
           CM.FolioCompra AS FolioCompra,
           CM.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           PR.Nombre AS ProveedorNombre,
           ISNULL(PR.Calle,'') + ' ' + ISNULL(PR.NumeroExterior,'') + ' ' + ISNULL(PR.NumeroInterior,'') + ', ' + ISNULL(PR.Colonia,'') + ', ' + ISNULL(PR.Municipio,'') + ', ' + ISNULL(PR.Estado,'') + ', C.P. ' + ISNULL(PR.CodigoPostal,'') AS DireccionProveedor,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           CM.idProveedor AS idProveedor,
           CM.FormaPago AS FormaPago,
           CM.MetodoPago AS MetodoPago,
           CM.folio AS Folio,
           CM.Fecha AS Fecha,
           CM.SubTotal AS SubTotal,
           CM.Descuento AS Descuento,
           CM.IVA AS IVA,
           CM.IEPS AS IEPS,
           CM.Total AS Total,
           CM.Observaciones AS Observaciones,
           CM.Estatus AS Estatus,
           CM.FechaCancelacion AS FechaCancelacion,
           CM.RutaXML AS RutaXML,
           CM.RutaPDF AS RutaPDF,
           CM.idUsuario AS idUsuario,
           CD.idProducto AS idProducto,
           P.Producto AS Producto,
           P.Identificador AS Identificador,
           UM.UnidadMedida AS UnidadMedida,
           CD.Cantidad AS Cantidad,
           CD.PrecioCompra AS PrecioCompra,
           CD.IvaDetalleCompra AS IvaDetalleCompra,
           CD.IEPSDetalleCompra AS IEPSDetalleCompra,
           CD.ImporteCompra AS ImporteCompra,
           CD.DescuentoDetalle AS DescuentoDetalle,
           CD.ObservacionesComprasDetalle AS ObservacionesComprasDetalle
      FROM Compras CM
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = CM.idTipoDocumento
      LEFT JOIN Proveedor PR ON PR.idProveedor = CM.idProveedor
      LEFT JOIN Empresa E ON E.idEmpresa = CM.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = CM.idUsuario
      LEFT JOIN TipoGasto TG ON TG.idTipoGasto = CM.idTipoGasto
      LEFT JOIN ComprasDetalle CD ON CD.idCompra = CM.idCompra
      LEFT JOIN Productos P ON P.idProducto = CD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE CM.idCompra = @idCompra
     ORDER BY CD.idCompraDetalle
END
GO

CREATE PROCEDURE dbo.SPComprasPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idProv int = NULL,
    @idEmpresa int = NULL,
    @idTipoDocumento varchar(250) = NULL
AS
BEGIN
    -- Purchases between the two dates, all statuses.
    SELECT CM.Fecha AS Fecha,
           CM.idCompra AS idCompra,
           TD.TipoDocumento AS TipoDocumento,
           CM.FolioCompra AS Numero,
           CM.folio AS Folio,
           CM.idProveedor AS idProveedor,
           PR.Nombre AS ProveedorNombre,
           PR.RFC AS RFC,
           CM.MetodoPago AS MetodoPago,
           CM.FormaPago AS FormaPago,
           CM.Observaciones AS Observaciones,
           CM.SubTotal AS SubTotal,
           CM.Descuento AS Descuento,
           CM.IVA AS IVA,
           CM.Total AS Total,
           TG.TipoGasto AS TipoGasto,
           CM.Estatus AS Estatus,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo,
           CM.idUsuario AS idusuario,
           U.NombreCompleto AS NombreCompleto,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           CONVERT(varchar(20), CM.idObra) AS ControlObra,
           O.Descripcion AS Obra
      FROM Compras CM
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = CM.idTipoDocumento
      LEFT JOIN Proveedor PR ON PR.idProveedor = CM.idProveedor
      LEFT JOIN Empresa E ON E.idEmpresa = CM.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = CM.idUsuario
      LEFT JOIN TipoGasto TG ON TG.idTipoGasto = CM.idTipoGasto
      LEFT JOIN Obras O ON O.idObra = CM.idObra
     WHERE CM.idEmpresa = @idEmpresa
       AND CM.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@idProv,0) = 0 OR CM.idProveedor = @idProv)
       AND (ISNULL(@idTipoDocumento,'') IN ('','0') OR CM.idTipoDocumento = @idTipoDocumento)
     ORDER BY CM.Fecha, CM.FolioCompra
END
GO

CREATE PROCEDURE dbo.SPComprasPorPagar
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoDocumento varchar(250) = NULL,
    @idUsuario varchar(250) = NULL
AS
BEGIN
    -- Active purchases of the period with a balance still to pay.
    SELECT CM.idCompra AS idCompra,
           CM.Fecha AS Fecha,
           PR.Nombre AS Nombre,
           PR.RFC AS RFC,
           TD.TipoDocumento AS TipoDocumento,
           CM.folio AS Folio,
           CM.MetodoPago AS MetodoPago,
           CM.FormaPago AS FormaPago,
           dbo.fnComprasTotalPagado(CM.idCompra) AS Pagado,
           CM.Total - dbo.fnComprasTotalPagado(CM.idCompra) AS Saldo,
           CM.Total AS Total,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo,
           DATEDIFF(day, CM.Fecha, GETDATE()) AS Dias,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           CONVERT(varchar(20), CM.idObra) AS ControlObra,
           O.Descripcion AS Obra,
           ISNULL(CM.FechaVencimientoCredito, CM.Fecha) AS Vencimiento
      FROM Compras CM
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = CM.idTipoDocumento
      LEFT JOIN Proveedor PR ON PR.idProveedor = CM.idProveedor
      LEFT JOIN Empresa E ON E.idEmpresa = CM.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = CM.idUsuario
      LEFT JOIN TipoGasto TG ON TG.idTipoGasto = CM.idTipoGasto
      LEFT JOIN Obras O ON O.idObra = CM.idObra
     WHERE CM.idEmpresa = @idEmpresa
       AND CM.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(CM.Estatus,'A') = 'A'
       AND CM.Total - dbo.fnComprasTotalPagado(CM.idCompra) > 0.009
       AND (ISNULL(@idTipoDocumento,'') IN ('','0') OR CM.idTipoDocumento = @idTipoDocumento)
       AND (ISNULL(@idUsuario,'') IN ('','0') OR CM.idUsuario = @idUsuario)
     ORDER BY PR.Nombre, CM.Fecha
END
GO

CREATE PROCEDURE dbo.SPComprasMensuales
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    SELECT CM.FolioCompra AS Folio,
           CM.Fecha AS fecha,
           PR.Nombre AS Nombre,
           P.Identificador AS Identificador,
           P.Producto AS Producto,
           A.Almacen AS Almacen,
           TP.TipoProducto AS Familia,
           CD.Cantidad AS Cantidad,
           UM.UnidadMedida AS UnidadMedida,
           CD.ImporteCompra AS Total,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Compras CM
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = CM.idTipoDocumento
      LEFT JOIN Proveedor PR ON PR.idProveedor = CM.idProveedor
      LEFT JOIN Empresa E ON E.idEmpresa = CM.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = CM.idUsuario
      LEFT JOIN TipoGasto TG ON TG.idTipoGasto = CM.idTipoGasto
      INNER JOIN ComprasDetalle CD ON CD.idCompra = CM.idCompra
      LEFT JOIN Productos P ON P.idProducto = CD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE CM.idEmpresa = @idEmpresa
       AND CM.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(CM.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR ISNULL(CM.idAlmacen, P.idAlmacen) = @idAlmacen)
     ORDER BY CM.Fecha
END
GO

CREATE PROCEDURE dbo.SPCostoDeLoComprado
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    SELECT CM.folio AS Folio,
           CM.Fecha AS fecha,
           P.Identificador AS Identificador,
           P.Producto AS Producto,
           UM.UnidadMedida AS UnidadMedida,
           CD.Cantidad AS Cantidad,
           CD.PrecioCompra AS PrecioCompra,
           CD.Cantidad * CD.PrecioCompra AS CostoSinIva,
           CD.IvaDetalleCompra AS TotalIVA,
           CD.ImporteCompra AS Costo,
           PR.Nombre AS Proveedor,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Compras CM
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = CM.idTipoDocumento
      LEFT JOIN Proveedor PR ON PR.idProveedor = CM.idProveedor
      LEFT JOIN Empresa E ON E.idEmpresa = CM.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = CM.idUsuario
      LEFT JOIN TipoGasto TG ON TG.idTipoGasto = CM.idTipoGasto
      INNER JOIN ComprasDetalle CD ON CD.idCompra = CM.idCompra
      LEFT JOIN Productos P ON P.idProducto = CD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE CM.idEmpresa = @idEmpresa
       AND CM.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(CM.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR ISNULL(CM.idAlmacen, P.idAlmacen) = @idAlmacen)
     ORDER BY CM.Fecha
END
GO

CREATE PROCEDURE dbo.SPPagos
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoDocumento int = NULL
AS
BEGIN
    -- Payments made to suppliers between the two dates.
    SELECT PG.Fecha AS FechaPago,
           CM.Fecha AS Fecha,
           PR.Nombre AS Nombre,
           TD.TipoDocumento AS TipoDocumento,
           CM.folio AS Folio,
           PG.idCompra AS idCompra,
           PG.NumeroDocumento AS NumeroDocumento,
           ISNULL(FP.FormaPago, PG.idFormaPago) AS Operacion,
           TG.TipoGasto AS TipoGasto,
           B.Banco AS Banco,
           PG.cantidad AS Cantidad,
           PR.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           PG.idPago AS idPago,
           CONVERT(bit, ISNULL(PG.Verificado,0)) AS Verificado,
           CONVERT(varchar(20), CM.idObra) AS ControlObra,
           O.Descripcion AS Obra
      FROM Pagos PG
      INNER JOIN Compras CM ON CM.idCompra = PG.idCompra
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = CM.idTipoDocumento
      LEFT JOIN Proveedor PR ON PR.idProveedor = CM.idProveedor
      LEFT JOIN Empresa E ON E.idEmpresa = CM.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = CM.idUsuario
      LEFT JOIN TipoGasto TG ON TG.idTipoGasto = CM.idTipoGasto
      LEFT JOIN Bancos B ON B.idBanco = PG.idBanco
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = PG.idFormaPago
      LEFT JOIN Obras O ON O.idObra = CM.idObra
     WHERE CM.idEmpresa = @idEmpresa
       AND PG.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@idTipoDocumento,0) = 0 OR CM.idTipoDocumento = @idTipoDocumento)
     ORDER BY PG.Fecha
END
GO

CREATE PROCEDURE dbo.SPMovimientosProveedor
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idProveedor varchar(250) = NULL
AS
BEGIN
    -- A supplier's statement: its purchases of the period with each payment.
    SELECT CM.idCompra, CM.Fecha, PR.Nombre, PR.RFC, TD.TipoDocumento, CM.folio AS Folio,
           CASE WHEN ISNULL(TD.TipoComprobante,'I') IN ('E','egreso') THEN 0 ELSE CM.Total END AS TotalCompras,
           CASE WHEN ISNULL(TD.TipoComprobante,'I') IN ('E','egreso') THEN CM.Total ELSE 0 END AS TotalDevoluciones,
           CM.Total, dbo.fnComprasTotalPagado(CM.idCompra) AS Pagado, CM.Total - dbo.fnComprasTotalPagado(CM.idCompra) AS Saldo,
           PG.Fecha AS FechaPago, ISNULL(FP.FormaPago, PG.idFormaPago) AS Operacion, B.Banco, PG.cantidad AS Pago, PG.NumeroDocumento AS DocumentoPago,
           E.Nombre AS EmisorNombre, E.LogoTipo AS Logotipo, DATEDIFF(day, CM.Fecha, GETDATE()) AS Dias,
           CONVERT(varchar(20), CM.idObra) AS ControlObra, O.Descripcion AS Obra,
           CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Compras CM
      INNER JOIN Proveedor PR ON PR.idProveedor = CM.idProveedor
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = CM.idTipoDocumento
      LEFT JOIN Pagos PG ON PG.idCompra = CM.idCompra
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = PG.idFormaPago
      LEFT JOIN Bancos B ON B.idBanco = PG.idBanco
      LEFT JOIN Empresa E ON E.idEmpresa = CM.idEmpresa
      LEFT JOIN Obras O ON O.idObra = CM.idObra
     WHERE CM.idEmpresa = @idEmpresa AND CM.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(CM.Estatus,'A') = 'A'
       AND (ISNULL(@idProveedor,'') IN ('','0') OR CM.idProveedor = @idProveedor)
     ORDER BY PR.Nombre, CM.Fecha, PG.Fecha
END
GO

CREATE PROCEDURE dbo.SPOrdenesCompraPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idEstatus int = NULL
AS
BEGIN
    -- Purchase orders of the period, by order status (0 = all).
    SELECT PE.idPedido, PE.idEmpresa, PE.NumeroPedido, PE.Fecha, PE.FechaPromesa, PE.idProveedor, ISNULL(PR.Nombre, PE.NombreProveedor) AS ProveedorNombre, PR.RFC,
           PE.PorcentajeDescuento, PE.SubTotal, PE.ImporteDescuento, PE.ImporteIVA, PE.ImporteIEPS, PE.Total, PE.idEstatus, PE.idUsuario,
           ISNULL(PT.Color, 0) AS Color, PT.ClaveProcesoTempladora AS Estatus,
           E.Nombre AS EmisorNombre, CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Pedidos PE
      LEFT JOIN Proveedor PR ON PR.idProveedor = PE.idProveedor
      LEFT JOIN ProcesoTempladora PT ON PT.idProcesoTempladora = PE.idEstatus
      LEFT JOIN Empresa E ON E.idEmpresa = PE.idEmpresa
     WHERE PE.idEmpresa = @idEmpresa AND PE.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@idEstatus,0) = 0 OR PE.idEstatus = @idEstatus)
     ORDER BY PE.Fecha, PE.NumeroPedido
END
GO

CREATE PROCEDURE dbo.SPPedido
    @idPedido int = NULL
AS
BEGIN
    -- One purchase order with its lines, for printing.
    SELECT PE.NumeroPedido AS NumeroPedido,
           PE.Fecha AS Fecha,
           PE.Observaciones AS Observaciones,
           PD.Cantidad AS Cantidad,
           PD.Descripcion AS Descripcion,
           ISNULL(PR.Nombre, PE.NombreProveedor) AS ProveedorNombre,
           ISNULL(PR.Calle,'') + ' ' + ISNULL(PR.NumeroExterior,'') + ' ' + ISNULL(PR.NumeroInterior,'') + ', ' + ISNULL(PR.Colonia,'') + ', ' + ISNULL(PR.Municipio,'') + ', ' + ISNULL(PR.Estado,'') + ', C.P. ' + ISNULL(PR.CodigoPostal,'') AS DireccionProveedor,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.PaginaWeb AS EmisorPaginaWeb,
           P.Producto AS Producto,
           UM.UnidadMedida AS UnidadMedida,
           E.LogoTipo AS Logotipo,
           P.Identificador AS Identificador,
           P.Modelo AS Modelo,
           PR.Municipio AS Municipio,
           PR.Estado AS Estado,
           PE.SubTotal AS SubTotal,
           PE.ImporteIVA AS ImporteIVA,
           PE.ImporteIEPS AS ImporteIEPS,
           PD.Precio AS Precio,
           PD.IvaDetalle AS IvaDetalle,
           PD.IEPSDetalle AS IEPSDetalle,
           PD.Descuento AS Descuento,
           PE.FechaPromesa AS FechaPromesa,
           AP.Almacen AS Almacen
      FROM Pedidos PE
      LEFT JOIN PedidosDetalle PD ON PD.idPedido = PE.idPedido
      LEFT JOIN Proveedor PR ON PR.idProveedor = PE.idProveedor
      LEFT JOIN Empresa E ON E.idEmpresa = PE.idEmpresa
      LEFT JOIN Productos P ON P.idProducto = PD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN Almacenes AP ON AP.idAlmacen = PE.idAlmacen
     WHERE PE.idPedido = @idPedido
     ORDER BY PD.idPedidoDetalle
END
GO

CREATE PROCEDURE dbo.SPInventarios
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    -- Stock of the products that keep inventory, valued at cost.
    SELECT P.Identificador AS Identificador,
           P.Modelo AS Modelo,
           P.idProducto AS idProducto,
           P.CodigoDeBarras AS CodigoDeBarras,
           P.idEmpresa AS idEmpresa,
           P.Producto AS Producto,
           P.PrecioCompra AS PrecioCosto,
           ISNULL(P.PrecioCompra,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100) AS Costo,
           P.Precio AS PrecioSinIVA,
           ISNULL(P.PrecioConIVA, ISNULL(P.Precio,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100)) AS PrecioConIVA,
           UM.UnidadMedida AS UnidadMedida,
           A.Almacen AS Almacen,
           ISNULL(P.Existencia,0) AS Existencia,
           ISNULL(P.Existencia,0) * ISNULL(P.PrecioCompra,0) AS Importe,
           (SELECT MAX(CM.Fecha) FROM ComprasDetalle CD INNER JOIN Compras CM ON CM.idCompra = CD.idCompra WHERE CD.idProducto = P.idProducto AND ISNULL(CM.Estatus,'A') = 'A') AS FechaUltimaCompra,
           (SELECT MAX(F.Fecha) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura WHERE FD.idProducto = P.idProducto AND ISNULL(F.Estatus,'A') = 'A') AS FechaUltimaVenta,
           E.Nombre AS EmisorNombre,
           TP.TipoProducto AS Familia
      FROM Productos P
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN Empresa E ON E.idEmpresa = P.idEmpresa
     WHERE P.idEmpresa = @idEmpresa
       AND ISNULL(P.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
       AND dbo.fnControlInventario(P.idProducto) = 1
     ORDER BY TP.TipoProducto, P.Producto
END
GO

CREATE PROCEDURE dbo.SPMaximo
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    -- Products stocked above their maximum.
    SELECT P.Identificador AS Identificador,
           P.idProducto AS idProducto,
           P.idEmpresa AS idEmpresa,
           P.Producto AS Producto,
           P.Precio AS Precio,
           UM.UnidadMedida AS UnidadMedida,
           A.Almacen AS Almacen,
           ISNULL(P.Existencia,0) AS Existencia,
           P.Maximo AS Maximo,
           P.Minimo AS Minimo,
           P.Existencia - P.Maximo AS Excedente,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo
      FROM Productos P
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN Empresa E ON E.idEmpresa = P.idEmpresa
     WHERE P.idEmpresa = @idEmpresa
       AND ISNULL(P.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
       AND P.Existencia > P.Maximo
       AND ISNULL(P.Maximo,0) > 0
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPMinimo
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    -- Products stocked below their minimum.
    SELECT P.Identificador AS Identificador,
           P.idProducto AS idProducto,
           P.idEmpresa AS idEmpresa,
           P.Producto AS Producto,
           PR.CodigoProveedor AS CodigoProveedor,
           P.Precio AS Precio,
           UM.UnidadMedida AS UnidadMedida,
           A.Almacen AS Almacen,
           TP.TipoProducto AS Familia,
           ISNULL(P.Existencia,0) AS Existencia,
           P.Minimo AS Minimo,
           P.Maximo AS Maximo,
           P.Minimo - ISNULL(P.Existencia,0) AS Faltante,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo
      FROM Productos P
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN Empresa E ON E.idEmpresa = P.idEmpresa
      LEFT JOIN Proveedor PR ON PR.idProveedor = P.idProveedor
     WHERE P.idEmpresa = @idEmpresa
       AND ISNULL(P.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
       AND ISNULL(P.Existencia,0) < P.Minimo
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPNegativos
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    -- Products with negative stock.
    SELECT P.Identificador AS Identificador,
           P.idProducto AS idProducto,
           P.idEmpresa AS idEmpresa,
           P.Producto AS Producto,
           P.Precio AS Precio,
           UM.UnidadMedida AS UnidadMedida,
           A.Almacen AS Almacen,
           P.Existencia AS Existencia,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo
      FROM Productos P
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN Empresa E ON E.idEmpresa = P.idEmpresa
     WHERE P.idEmpresa = @idEmpresa
       AND ISNULL(P.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
       AND ISNULL(P.Existencia,0) < 0
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPCostoInventarioFamilia
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @Filtro varchar(1) = NULL,
    @idAlmacen int = NULL,
    @idUnidadMedida int = NULL
AS
BEGIN
    -- Stock valued at cost and at sale price, by family and unit; @Filtro > = positive stock, < = negative (FillFiltroExistencias), empty = all.
    SELECT P.idProducto AS idProducto,
           P.idEmpresa AS idEmpresa,
           E.Nombre AS EmisorNombre,
           P.Identificador AS Identificador,
           P.Producto AS Producto,
           P.idTipoProducto AS idTipoProducto,
           TP.TipoProducto AS Familia,
           P.idUnidadMedida AS idUnidadMedida,
           UM.UnidadMedida AS UnidadMedida,
           ISNULL(P.Existencia,0) AS Existencia,
           CONVERT(smallint, ISNULL(P.AplicaIVA,0)) AS AplicaIVA,
           P.PrecioCompra AS PrecioCompra,
           ISNULL(P.PrecioCompra,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100) AS Costo,
           CONVERT(int, ISNULL(P.PorcientoUtilidad,0)) AS PorcientoUtilidad,
           ISNULL(P.PrecioConIVA, ISNULL(P.Precio,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100)) AS PrecioVENTA,
           ISNULL(P.Existencia,0) * ISNULL(P.PrecioConIVA, ISNULL(P.Precio,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100)) AS ValorVenta
      FROM Productos P
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN Empresa E ON E.idEmpresa = P.idEmpresa
     WHERE P.idEmpresa = @idEmpresa
       AND ISNULL(P.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
       AND (ISNULL(@Filtro,'') IN ('','0') OR (@Filtro = '>' AND ISNULL(P.Existencia,0) > 0) OR (@Filtro = '<' AND ISNULL(P.Existencia,0) < 0))
       AND (ISNULL(@idUnidadMedida,0) = 0 OR P.idUnidadMedida = @idUnidadMedida)
     ORDER BY TP.TipoProducto, P.Producto
END
GO

CREATE PROCEDURE dbo.SPReporteProductosConExistencia
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    -- Products with stock, valued at cost and at sale price.
    SELECT P.idProducto AS idProducto,
           P.idEmpresa AS idEmpresa,
           E.Nombre AS EmisorNombre,
           P.Identificador AS Identificador,
           P.Producto AS Producto,
           P.idTipoProducto AS idTipoProducto,
           TP.TipoProducto AS Familia,
           P.idUnidadMedida AS idUnidadMedida,
           UM.UnidadMedida AS UnidadMedida,
           ISNULL(P.Existencia,0) AS Existencia,
           CONVERT(smallint, ISNULL(P.AplicaIVA,0)) AS AplicaIVA,
           P.PrecioCompra AS PrecioCompra,
           ISNULL(P.PrecioCompra,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100) AS Costo,
           CONVERT(int, ISNULL(P.PorcientoUtilidad,0)) AS PorcientoUtilidad,
           ISNULL(P.PrecioConIVA, ISNULL(P.Precio,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100)) AS PrecioVENTA,
           ISNULL(P.Existencia,0) * ISNULL(P.PrecioConIVA, ISNULL(P.Precio,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100)) AS ValorVenta
      FROM Productos P
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN Empresa E ON E.idEmpresa = P.idEmpresa
     WHERE P.idEmpresa = @idEmpresa
       AND ISNULL(P.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
       AND ISNULL(P.Existencia,0) > 0
     ORDER BY TP.TipoProducto, P.Producto
END
GO

CREATE PROCEDURE dbo.SPAjustesProductos
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @Operacion int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Stock adjustments of the period; @Operacion 1 = in, -1 = out, 0 = all.
    SELECT P.Producto AS Producto,
           P.CodigoDeBarras AS CodigoDeBarras,
           P.Identificador AS Identificador,
           AJ.Fecha AS Fecha,
           AJ.Observaciones AS Observaciones,
           CASE WHEN AJ.Operacion = 1 THEN 'Entrada' ELSE 'Salida' END AS Operacion,
           AJ.Cantidad AS Cantidad,
           P.PrecioCompra AS Costo,
           ISNULL(P.PrecioConIVA, ISNULL(P.Precio,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100)) AS PrecioConIVA,
           AJ.Cantidad * ISNULL(P.PrecioConIVA, ISNULL(P.Precio,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100)) AS ImporteVENTA,
           U.NombreCompleto AS Usuario,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM AjusteExistencias AJ
      INNER JOIN Productos P ON P.idProducto = AJ.idProducto
      LEFT JOIN Usuarios U ON U.idUsuario = AJ.idUsuario
     WHERE P.idEmpresa = @idEmpresa
       AND AJ.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@Operacion,0) = 0 OR AJ.Operacion = @Operacion)
     ORDER BY AJ.Fecha
END
GO

CREATE PROCEDURE dbo.SPLotesCaducos
    @DiasAdelante int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    -- Lots in stock that expire within @DiasAdelante days (or have expired).
    SELECT P.Producto AS Producto,
           PD.Lote AS Lote,
           PD.Caducidad AS Caducidad,
           PD.ExistenciaDetalle AS ExistenciaDetalle
      FROM ProductosDetalle PD
      INNER JOIN Productos P ON P.idProducto = PD.idProducto
     WHERE PD.Lote IS NOT NULL
       AND ISNULL(PD.ExistenciaDetalle,0) > 0
       AND PD.Caducidad <= DATEADD(day, ISNULL(@DiasAdelante,0), GETDATE())
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
     ORDER BY PD.Caducidad
END
GO

CREATE PROCEDURE dbo.SPKardex
    @idEmpresa int = NULL
AS
BEGIN
    -- Every movement of the company's products: sales (ingreso documents, out) and returns (egreso, in) in stock units (Cantidad * FactorExistencia),
    -- a cancelled one's too when its cancellation logged it back (fnFacturaEnKardex),
    -- at the time the document was made (FechaSAT; Fecha holds only the day), the stock log (AjusteExistencias: adjustments, and purchases
    -- and cancellations, which frmCompras logs there) and transfers, out of the origin warehouse's product and into the destination's (same Identificador).
    SELECT FD.idFacturaDetalle, F.idFactura, P.idProducto, P.Identificador AS identificador, P.Producto, P.Precio, UM.UnidadMedida, F.idCliente, F.idTipoDocumento,
           TD.TipoDocumento, C.Nombre, F.Serie, CONVERT(varchar(20), F.Folio) AS Folio, ISNULL(F.FechaSAT, F.Fecha) AS Fecha,
           CASE WHEN TD.TipoComprobante = 'egreso' THEN FD.Cantidad * ISNULL(FD.FactorExistencia,1) ELSE 0 END AS Entrada,
           CASE WHEN TD.TipoComprobante = 'ingreso' THEN FD.Cantidad * ISNULL(FD.FactorExistencia,1) ELSE 0 END AS Salida,
           FD.PrecioFinal, E.Nombre AS EmisorNombre
      FROM FacturasDetalle FD
      INNER JOIN Facturas F ON F.idFactura = FD.idFactura
      INNER JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE F.idEmpresa = @idEmpresa AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1
    UNION ALL
    SELECT TR.idTransferenciaDetalle, T.idTransferencia, P.idProducto, P.Identificador, P.Producto, P.Precio, UM.UnidadMedida, 0, 0,
           'Transferencia', ISNULL(AO.Almacen,'') + ' - ' + ISNULL(AD.Almacen,''), '', CONVERT(varchar(20), T.NumeroTransferencia), T.Fecha,
           CASE WHEN P.idProducto = TR.idProducto THEN 0 ELSE TR.Cantidad END, CASE WHEN P.idProducto = TR.idProducto THEN TR.Cantidad ELSE 0 END, P.PrecioCompra, E.Nombre
      FROM TransferenciasDetalle TR
      INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia
      INNER JOIN Productos PO ON PO.idProducto = TR.idProducto
      INNER JOIN Productos P ON P.idProducto = PO.idProducto
                             OR (P.idEmpresa = T.idEmpresa AND P.Identificador = PO.Identificador AND P.idAlmacen = T.idAlmacenDestino AND ISNULL(P.Estatus,'A') = 'A')
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN Almacenes AO ON AO.idAlmacen = T.idAlmacenOrigen
      LEFT JOIN Almacenes AD ON AD.idAlmacen = T.idAlmacenDestino
      LEFT JOIN Empresa E ON E.idEmpresa = T.idEmpresa
     WHERE T.idEmpresa = @idEmpresa AND ISNULL(T.Estatus,'A') = 'A'
    UNION ALL
    SELECT AJ.idAjusteExistencia, 0, P.idProducto, P.Identificador, P.Producto, P.Precio, UM.UnidadMedida, 0, 0,
           'Ajuste', AJ.Observaciones, '', '', AJ.Fecha,
           CASE WHEN AJ.Operacion = 1 THEN AJ.Cantidad ELSE 0 END, CASE WHEN AJ.Operacion = 1 THEN 0 ELSE AJ.Cantidad END, P.PrecioCompra, E.Nombre
      FROM AjusteExistencias AJ
      INNER JOIN Productos P ON P.idProducto = AJ.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN Empresa E ON E.idEmpresa = P.idEmpresa
     WHERE P.idEmpresa = @idEmpresa
     ORDER BY Producto, Fecha
END
GO

CREATE PROCEDURE dbo.SPMovimientosProducto
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idProducto int = NULL,
    @Operacion int = NULL
AS
BEGIN
    -- Sales and returns of one product in the period; @Operacion -1 = out, 1 = in, 0 = all.
    SELECT FD.idFacturaDetalle AS idFacturaDetalle,
           FD.idFactura AS idFactura,
           FD.idProducto AS idProducto,
           F.idCliente AS idCliente,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           C.Nombre AS Nombre,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           FD.Cantidad AS Cantidad,
           FD.ExistenciaFinal AS ExistenciaFinal,
           FD.PrecioFinal AS PrecioFinal,
           FD.ImporteIVA AS IVA,
           FD.IEPS AS IEPS,
           FD.TotalDetalle AS Total,
           F.Estatus AS Estatus,
           F.RutaXML AS RutaPDF,
           P.Existencia AS Existencia,
           P.Producto AS Producto,
           U.NombreCompleto AS Usuario,
           V.Nombre AS Vendedor,
           PL.Lote AS Lote,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM FacturasDetalle FD
      INNER JOIN Facturas F ON F.idFactura = FD.idFactura
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN ProductosDetalle PL ON PL.idProductoDetalle = FD.idProductoLotes
     WHERE FD.idProducto = @idProducto
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@Operacion,0) = 0 OR ISNULL(FD.FactorExistencia,-1) = @Operacion)
     ORDER BY F.Fecha
END
GO

CREATE PROCEDURE dbo.SPMovimientosProductoCliente
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idCliente varchar(250) = NULL
AS
BEGIN
    -- Products a client bought in the period.
    SELECT FD.idFacturaDetalle AS idFacturaDetalle,
           FD.idFactura AS idFactura,
           FD.idProducto AS idProducto,
           F.idCliente AS idCliente,
           C.Nombre AS Nombre,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           P.Producto AS Producto,
           P.Identificador AS Identificador,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           FD.Cantidad AS Cantidad,
           FD.PrecioFinal AS PrecioFinal,
           FD.TotalDetalle AS TotalDetalle,
           F.Estatus AS Estatus,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM FacturasDetalle FD
      INNER JOIN Facturas F ON F.idFactura = FD.idFactura
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE (ISNULL(@idCliente,'') IN ('','0') OR F.idCliente = @idCliente)
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
     ORDER BY C.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPMovimientosPorFamilia
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL,
    @idAlmacen int = NULL,
    @idTipo varchar(1) = NULL,
    @idTipoDocumento int = NULL
AS
BEGIN
    -- Sales (@idTipo V) and purchases (@idTipo C) of the period by family (empty = both).
    SELECT 'Venta' AS Tipo, TD.TipoDocumento, CONVERT(varchar(20), F.Folio) AS Folio, F.Fecha, FD.Cantidad, FD.SubTotalConDescuentoDetalle AS Importe, FD.ImporteIVA AS IVA,
           FD.PorcientoIEPS, FD.IEPS, FD.TotalDetalle AS Total, TP.TipoProducto, P.Producto, P.Identificador, UM.ClaveUnidadMedida, '' AS Proveedor, U.NombreCompleto AS Usuario,
           V.Nombre AS Vendedor1, V2.Nombre AS Vendedor2, CONVERT(varchar(20), F.idObra) AS ControlObra, O.Descripcion AS Obra,
           CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM FacturasDetalle FD
      INNER JOIN Facturas F ON F.idFactura = FD.idFactura
      INNER JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN Comisionista V2 ON V2.idComisionista = C.idComisionista2
      LEFT JOIN Obras O ON O.idObra = F.idObra
     WHERE F.idEmpresa = @idEmpresa AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(F.Estatus,'A') = 'A'
       AND ISNULL(@idTipo,'') IN ('','V','0')
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto) AND (ISNULL(@idAlmacen,0) = 0 OR P.idAlmacen = @idAlmacen)
       AND (ISNULL(@idTipoDocumento,0) = 0 OR F.idTipoDocumento = @idTipoDocumento)
    UNION ALL
    SELECT 'Compra', TD.TipoDocumento, CM.folio, CM.Fecha, CD.Cantidad, CD.Cantidad * CD.PrecioCompra, CD.IvaDetalleCompra, 0, CD.IEPSDetalleCompra, CD.ImporteCompra,
           TP.TipoProducto, P.Producto, P.Identificador, UM.ClaveUnidadMedida, PR.Nombre, U.NombreCompleto, '', '', CONVERT(varchar(20), CM.idObra), O.Descripcion,
           CONVERT(datetime, @FechaInicial), CONVERT(datetime, @FechaFinal)
      FROM ComprasDetalle CD
      INNER JOIN Compras CM ON CM.idCompra = CD.idCompra
      INNER JOIN Productos P ON P.idProducto = CD.idProducto
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = CM.idTipoDocumento
      LEFT JOIN Proveedor PR ON PR.idProveedor = CM.idProveedor
      LEFT JOIN Usuarios U ON U.idUsuario = CM.idUsuario
      LEFT JOIN Obras O ON O.idObra = CM.idObra
     WHERE CM.idEmpresa = @idEmpresa AND CM.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(CM.Estatus,'A') = 'A'
       AND ISNULL(@idTipo,'') IN ('','C','0')
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto) AND (ISNULL(@idAlmacen,0) = 0 OR ISNULL(CM.idAlmacen, P.idAlmacen) = @idAlmacen)
       AND (ISNULL(@idTipoDocumento,0) = 0 OR CM.idTipoDocumento = @idTipoDocumento)
END
GO

CREATE PROCEDURE dbo.SPReporteContabilidadInventarios
    @Mes int = NULL,
    @Anno int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Monthly inventory per product: the stock at the start of the month (today's stock less what came in since, plus
    -- what went out since), what came in and went out in the month, as the Kardex moves stock (the stock log, where frmCompras logs purchases and
    -- returns to the supplier; sales and returns by their document's TipoComprobante,
    -- a cancelled one's when fnFacturaEnKardex counts it; transfers), the average cost and sale price of the month,
    -- and the stock at its end (Kardex).
    DECLARE @Inicio datetime
    DECLARE @Fin datetime
    SET @Inicio = CONVERT(datetime, CONVERT(varchar(4), @Anno) + RIGHT('0' + CONVERT(varchar(2), @Mes), 2) + '01')
    IF @Mes = 12
        SET @Fin = CONVERT(datetime, CONVERT(varchar(4), @Anno + 1) + '0101')
    ELSE
        SET @Fin = CONVERT(datetime, CONVERT(varchar(4), @Anno) + RIGHT('0' + CONVERT(varchar(2), @Mes + 1), 2) + '01')
    SELECT P.idProducto, P.Identificador, P.Producto, UM.UnidadMedida,
           ISNULL(P.Existencia,0) - ((SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion = 1 AND AJ.Fecha >= @Inicio) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'egreso' AND F.Fecha >= @Inicio) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia INNER JOIN Productos PO ON PO.idProducto = TR.idProducto WHERE PO.Identificador = P.Identificador AND T.idEmpresa = P.idEmpresa AND T.idAlmacenDestino = P.idAlmacen AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio)) + ((SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion <> 1 AND AJ.Fecha >= @Inicio) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'ingreso' AND F.Fecha >= @Inicio) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia WHERE TR.idProducto = P.idProducto AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio)) AS InvInicial,
           (SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion = 1 AND AJ.Fecha >= @Inicio AND AJ.Fecha < @Fin) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'egreso' AND F.Fecha >= @Inicio AND F.Fecha < @Fin) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia INNER JOIN Productos PO ON PO.idProducto = TR.idProducto WHERE PO.Identificador = P.Identificador AND T.idEmpresa = P.idEmpresa AND T.idAlmacenDestino = P.idAlmacen AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio AND T.Fecha < @Fin) AS Entradas,
           (SELECT ISNULL(AVG(CD.PrecioCompra),0) FROM ComprasDetalle CD INNER JOIN Compras CM ON CM.idCompra = CD.idCompra WHERE CD.idProducto = P.idProducto AND ISNULL(CM.Estatus,'A') = 'A' AND CM.Fecha >= @Inicio AND CM.Fecha < @Fin) AS CostoPromedio,
           (SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion <> 1 AND AJ.Fecha >= @Inicio AND AJ.Fecha < @Fin) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'ingreso' AND F.Fecha >= @Inicio AND F.Fecha < @Fin) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia WHERE TR.idProducto = P.idProducto AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio AND T.Fecha < @Fin) AS Salidas,
           (SELECT ISNULL(AVG(FD.PrecioFinal),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND ISNULL(F.Estatus,'A') = 'A' AND TD.TipoComprobante = 'ingreso' AND F.Fecha >= @Inicio AND F.Fecha < @Fin) AS VentaPromedio,
           ISNULL(P.Existencia,0) - ((SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion = 1 AND AJ.Fecha >= @Inicio) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'egreso' AND F.Fecha >= @Inicio) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia INNER JOIN Productos PO ON PO.idProducto = TR.idProducto WHERE PO.Identificador = P.Identificador AND T.idEmpresa = P.idEmpresa AND T.idAlmacenDestino = P.idAlmacen AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio)) + ((SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion <> 1 AND AJ.Fecha >= @Inicio) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'ingreso' AND F.Fecha >= @Inicio) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia WHERE TR.idProducto = P.idProducto AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio)) + (SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion = 1 AND AJ.Fecha >= @Inicio AND AJ.Fecha < @Fin) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'egreso' AND F.Fecha >= @Inicio AND F.Fecha < @Fin) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia INNER JOIN Productos PO ON PO.idProducto = TR.idProducto WHERE PO.Identificador = P.Identificador AND T.idEmpresa = P.idEmpresa AND T.idAlmacenDestino = P.idAlmacen AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio AND T.Fecha < @Fin) - ((SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion <> 1 AND AJ.Fecha >= @Inicio AND AJ.Fecha < @Fin) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'ingreso' AND F.Fecha >= @Inicio AND F.Fecha < @Fin) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia WHERE TR.idProducto = P.idProducto AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio AND T.Fecha < @Fin)) AS Kardex,
           ISNULL(P.PrecioCompra,0) AS CostoActual,
           (ISNULL(P.Existencia,0) - ((SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion = 1 AND AJ.Fecha >= @Inicio) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'egreso' AND F.Fecha >= @Inicio) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia INNER JOIN Productos PO ON PO.idProducto = TR.idProducto WHERE PO.Identificador = P.Identificador AND T.idEmpresa = P.idEmpresa AND T.idAlmacenDestino = P.idAlmacen AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio)) + ((SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion <> 1 AND AJ.Fecha >= @Inicio) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'ingreso' AND F.Fecha >= @Inicio) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia WHERE TR.idProducto = P.idProducto AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio)) + (SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion = 1 AND AJ.Fecha >= @Inicio AND AJ.Fecha < @Fin) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'egreso' AND F.Fecha >= @Inicio AND F.Fecha < @Fin) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia INNER JOIN Productos PO ON PO.idProducto = TR.idProducto WHERE PO.Identificador = P.Identificador AND T.idEmpresa = P.idEmpresa AND T.idAlmacenDestino = P.idAlmacen AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio AND T.Fecha < @Fin) - ((SELECT ISNULL(SUM(AJ.Cantidad),0) FROM AjusteExistencias AJ WHERE AJ.idProducto = P.idProducto AND AJ.Operacion <> 1 AND AJ.Fecha >= @Inicio AND AJ.Fecha < @Fin) + (SELECT ISNULL(SUM(FD.Cantidad * ISNULL(FD.FactorExistencia,1)),0) FROM FacturasDetalle FD INNER JOIN Facturas F ON F.idFactura = FD.idFactura INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento WHERE FD.idProducto = P.idProducto AND dbo.fnFacturaEnKardex(F.idFactura, FD.idProducto) = 1 AND TD.TipoComprobante = 'ingreso' AND F.Fecha >= @Inicio AND F.Fecha < @Fin) + (SELECT ISNULL(SUM(TR.Cantidad),0) FROM TransferenciasDetalle TR INNER JOIN Transferencias T ON T.idTransferencia = TR.idTransferencia WHERE TR.idProducto = P.idProducto AND ISNULL(T.Estatus,'A') = 'A' AND T.Fecha >= @Inicio AND T.Fecha < @Fin))) * ISNULL(P.PrecioCompra,0) AS Valor
      FROM Productos P
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
     WHERE P.idEmpresa = @idEmpresa AND ISNULL(P.Estatus,'A') = 'A'
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPExistenciaTallaColor
    @Producto varchar(250) = NULL,
    @idTalla int = NULL,
    @idColor int = NULL,
    @idAlmacen int = NULL
AS
BEGIN
    -- Stock per size and colour.
    SELECT P.Identificador AS Identificador,
           P.Producto AS Producto,
           ISNULL(P.PrecioConIVA, ISNULL(P.Precio,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100)) AS PrecioConIva,
           PTC.ExistenciaTallaColor AS ExistenciaTallaColor,
           CL.Color AS Color,
           T.Talla AS Talla
      FROM ProductosTallaColor PTC
      INNER JOIN Productos P ON P.idProducto = PTC.idProducto
      LEFT JOIN Tallas T ON T.idTalla = PTC.idTalla
      LEFT JOIN Colores CL ON CL.idColor = PTC.idColor
     WHERE (ISNULL(@Producto,'') = '' OR P.Producto LIKE '%' + @Producto + '%')
       AND (ISNULL(@idTalla,0) = 0 OR PTC.idTalla = @idTalla)
       AND (ISNULL(@idColor,0) = 0 OR PTC.idColor = @idColor)
       AND (ISNULL(@idAlmacen,0) = 0 OR PTC.idAlmacen = @idAlmacen)
     ORDER BY P.Producto, CL.Color, T.Talla
END
GO

CREATE PROCEDURE dbo.SPBuscarTallaColor
    @Producto varchar(250) = NULL,
    @idTipoProducto int = NULL,
    @idTipoProductoDetalle int = NULL,
    @idTalla varchar(250) = NULL,
    @idColor varchar(250) = NULL,
    @idAlmacen int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Sizes and colours of the products that match the search.
    SELECT PTC.idProductoTallaColor AS idProductoTallaColor,
           P.Identificador AS Identificador,
           P.Producto AS Producto,
           TP.TipoProducto AS Familia,
           TPD.TipoProductoDetalle AS SubFamilia,
           ISNULL(P.PrecioConIVA, ISNULL(P.Precio,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100)) AS PrecioConIva,
           PTC.ExistenciaTallaColor AS Existencia,
           CL.Color AS Color,
           T.Talla AS Talla,
           PTC.Codigo AS Codigo,
           CONVERT(varbinary(max), PTC.CodigoBarras) AS CodigoBarras
      FROM ProductosTallaColor PTC
      INNER JOIN Productos P ON P.idProducto = PTC.idProducto
      LEFT JOIN Tallas T ON T.idTalla = PTC.idTalla
      LEFT JOIN Colores CL ON CL.idColor = PTC.idColor
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
     WHERE (ISNULL(@idEmpresa,0) = 0 OR P.idEmpresa = @idEmpresa)
       AND (ISNULL(@Producto,'') = '' OR P.Producto LIKE '%' + @Producto + '%' OR P.Identificador LIKE '%' + @Producto + '%')
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
       AND (ISNULL(@idTipoProductoDetalle,0) = 0 OR P.idTipoProductoDetalle = @idTipoProductoDetalle)
       AND (ISNULL(@idTalla,'') IN ('','0') OR PTC.idTalla = @idTalla)
       AND (ISNULL(@idColor,'') IN ('','0') OR PTC.idColor = @idColor)
       AND (ISNULL(@idAlmacen,0) = 0 OR PTC.idAlmacen = @idAlmacen)
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPHistoricoPrecioCompra
    @idProducto int = NULL
AS
BEGIN
    -- The purchase prices paid for a product, newest first.
    SELECT CM.Fecha, PR.Nombre AS Proveedor, CD.PrecioCompra AS CostoSinImpuestos,
           CASE WHEN ISNULL(CD.Cantidad,0) = 0 THEN 0 ELSE (ISNULL(CD.IvaDetalleCompra,0) + ISNULL(CD.IEPSDetalleCompra,0)) / CD.Cantidad END AS Impuestos,
           CD.PrecioCompra + CASE WHEN ISNULL(CD.Cantidad,0) = 0 THEN 0 ELSE (ISNULL(CD.IvaDetalleCompra,0) + ISNULL(CD.IEPSDetalleCompra,0)) / CD.Cantidad END AS CostoConImpuestos
      FROM ComprasDetalle CD
      INNER JOIN Compras CM ON CM.idCompra = CD.idCompra
      LEFT JOIN Proveedor PR ON PR.idProveedor = CM.idProveedor
     WHERE CD.idProducto = @idProducto AND ISNULL(CM.Estatus,'A') = 'A'
     ORDER BY CM.Fecha DESC
END
GO

CREATE PROCEDURE dbo.SPHistoricoPrecioVenta
    @idProducto int = NULL
AS
BEGIN
    -- The recorded changes of the product's Precio list price, newest first.
    SELECT H.idProductoHistoricoPrecio, H.idProducto, H.Fecha, H.PrecioAnterior, H.PrecioNuevo, H.idUsuario AS idusuario, U.NombreCompleto AS Usuario
      FROM ProductoHistoricoPrecio H
      LEFT JOIN Usuarios U ON U.idUsuario = H.idUsuario
     WHERE H.idProducto = @idProducto AND ISNULL(H.Lista,'Precio') = 'Precio'
     ORDER BY H.Fecha DESC
END
GO

CREATE PROCEDURE dbo.SPHistoricoPrecioMayoreo
    @idProducto int = NULL
AS
BEGIN
    -- The recorded changes of the product's PrecioMayorista list price, newest first.
    SELECT H.idProductoHistoricoPrecio, H.idProducto, H.Fecha, H.PrecioAnterior, H.PrecioNuevo, H.idUsuario AS idusuario, U.NombreCompleto AS Usuario
      FROM ProductoHistoricoPrecio H
      LEFT JOIN Usuarios U ON U.idUsuario = H.idUsuario
     WHERE H.idProducto = @idProducto AND ISNULL(H.Lista,'Precio') = 'PrecioMayorista'
     ORDER BY H.Fecha DESC
END
GO

CREATE PROCEDURE dbo.SPListaPrecios
    @idEmpresa int = NULL,
    @Parametros varchar(max) = NULL,
    @Filtro varchar(300) = NULL
AS
BEGIN
    -- Price list: @Parametros is the select list the form builds (prices with tax, formatted), @Filtro its extra conditions on P.
    DECLARE @sql varchar(max)
    SET @sql = 'SELECT P.Identificador, P.Modelo, P.Producto, UM.UnidadMedida, A.Almacen, E.Nombre AS EmisorNombre, TP.TipoProducto AS Familia, '
             + @Parametros
             + ' FROM Productos P LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto'
             + ' LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen LEFT JOIN Empresa E ON E.idEmpresa = P.idEmpresa WHERE P.idEmpresa = ' + CONVERT(varchar(20), @idEmpresa)
             + ' AND ISNULL(P.Estatus,''A'') = ''A'' ' + ISNULL(@Filtro,'') + ' ORDER BY TP.TipoProducto, P.Producto'
    EXEC (@sql)
END
GO

CREATE PROCEDURE dbo.SPPrueba
AS
BEGIN
    -- Product labels: two label lines per product with its prices.
    SELECT P.idProducto, P.Identificador AS Fila1, P.Producto AS Fila2, P.Identificador, P.Producto, P.Producto2, P.Modelo, P.Precio, P.PrecioMayorista,
           TP.TipoProducto, TPD.TipoProductoDetalle, CONVERT(varbinary(max), NULL) AS CodigoBarras, E.LogoTipo AS Logotipo
      FROM Productos P
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Empresa E ON E.idEmpresa = P.idEmpresa
     WHERE ISNULL(P.Estatus,'A') = 'A'
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPFactura
    @idFactura int = NULL
AS
BEGIN
    -- One document with its lines, for printing.
    SELECT F.idFactura AS idFactura,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SerieCertificado AS SerieCertificado,
           F.CadenaOriginal AS CadenaOriginal,
           F.CadenaOriginalTFD AS CadenaOriginalTFD,
           F.SelloDigital AS SelloDigital,
           F.PorcentajeDescuento AS PorcentajeDescuento,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.SubTotalConDescuento AS SubTotalConDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.Total AS Total,
           F.DatosEnvio AS DatosEnvio,
           FD.Cantidad AS Cantidad,
           FD.PrecioFinal AS PrecioFinal,
           FD.PrecioInicial AS PrecioInicial,
           FD.SubTotalSinDescuentoDetalle AS Importe,
           FD.PorcentajeDescuento AS DetallePorcentajeDescuento,
           FD.ImporteIVA AS DetalleImporteIVA,
           FD.IEPS AS IEPSDetalle,
           FD.tara AS Tara,
           FD.SubTotalSinDescuentoDetalle AS SubTotalSinDescuentoDetalle,
           FD.SubTotalConDescuentoDetalle AS SubTotalConDescuentoDetalle,
           FD.TotalDetalle AS TotalDetalle,
           C.Nombre AS ClienteNombre,
           ISNULL(C.Calle,'') + ' ' + ISNULL(C.NumeroExterior,'') + ' ' + ISNULL(C.NumeroInterior,'') + ', ' + ISNULL(C.Colonia,'') + ', ' + ISNULL(C.Municipio,'') + ', ' + ISNULL(C.Estado,'') + ', C.P. ' + ISNULL(C.CodigoPostal,'') AS DireccionCliente,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ', ' + ISNULL(E.Colonia,'') AS DireccionEmisorCorta,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.PaginaWeb AS EmisorPaginaWeb,
           ISNULL(FD.DescripcionProducto, P.Producto) AS Producto,
           FD.Observaciones AS ObservacionesProducto,
           UM.UnidadMedida AS UnidadMedida,
           E.LogoTipo AS Logotipo,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           F.TotalLetras AS TotalLetras,
           ISNULL(EX.Calle,'') + ' ' + ISNULL(EX.NumeroExterior,'') + ' ' + ISNULL(EX.NumeroInterior,'') + ', ' + ISNULL(EX.Colonia,'') + ', ' + ISNULL(EX.Municipio,'') + ', ' + ISNULL(EX.Estado,'') + ', C.P. ' + ISNULL(EX.CodigoPostal,'') AS ExpedicionDireccion,
           E.Leyenda AS Leyenda,
           F.ImporteRetIVA AS RetencionIVA,
           F.ImporteISR AS RetencionISR,
           F.ImporteIEPS AS ImporteIEPS,
           F.ImporteIMCD AS ImporteIMCD,
           F.ImporteISSH AS ImporteISSH,
           ISNULL(FD.IdentificadorProducto, P.Identificador) AS Identificador,
           P.Modelo AS Modelo,
           C.Municipio AS Municipio,
           C.Localidad AS Localidad,
           C.Estado AS Estado,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           F.FechaSAT AS FechaSAT,
           F.UUID AS UUID,
           F.SelloSat AS SelloSAT,
           F.noCertificadoSAT AS noCertificadoSAT,
           F.FechaTimbrado AS FechaTimbrado,
           F.Codigobarras AS CodigoBarras,
           F.TipoCambio AS TipoCambio,
           F.NumCtaPago AS NumCtaPago,
           E.RegimenFiscal AS RegimenFiscal,
           FD.nombreAlumno AS nombreAlumno,
           FD.CURP AS CURP,
           FD.autRVOE AS autRVOE,
           FD.nivelEducativo AS nivelEducativo,
           FD.ComplementoAduana AS ComplementoAduana,
           FD.ComplementoFechaPedimento AS ComplementoFechaPedimento,
           FD.ComplementoPedimento AS ComplementoPedimento,
           ISNULL(EX.CodigoPostal, E.CodigoPostal) AS LugarExpedicion33,
           ISNULL(EX.CodigoPostal, E.CodigoPostal) AS LugarExpedicion,
           F.Estatus AS Estatus,
           CONVERT(int, dbo.fnIvaVigente(F.idEmpresa)) AS Iva,
           F.Propina AS Propina,
           CP.CondicionesPago AS CondicionesPago,
           P.PorcientoIEPS AS IEPSProducto,
           E.Alias AS Alias,
           EI.RetencionIVA AS PorcientoRetIva,
           EI.RetencionISR AS PorcientoRetISR,
           FD.PorcientoRetIVA AS PorcientoRetIvaDetalle,
           FD.PorcientoISR AS PorcientoRetISRDetalle,
           CONVERT(varchar(20), FD.PorcientoIVA) AS PorcientoIVADetalle,
           FD.PorcientoIEPS AS PorcientoIEPSDetalle,
           U.NombreCompleto AS NombreUsuario,
           E.MensajeFactura AS MensajeFactura,
           FD.CuentaPredial AS CuentaPredial,
           P.PrecioConIVA AS PrecioConIVA,
           C.idCliente AS NumeroCliente,
           V.CodigoComisionista AS CodigoComisionista,
           V.Nombre AS NombreVendedor,
           E.Banco AS Banco,
           E.CuentaBanco AS CuentaBanco,
           E.CLABEBanco AS CLABEBanco,
           FD.RetIVA AS RetIvaDetalle,
           FD.ISR AS ISRDetalle,
           (SELECT CONVERT(int, SUM(F3.Total - dbo.fnFacturaTotalCobrado(F3.idFactura))) FROM Facturas F3 WHERE F3.idCliente = F.idCliente AND ISNULL(F3.Estatus,'A') = 'A') AS SaldoCliente,
           (SELECT TOP 1 CONVERT(varchar(10), CB.Fecha, 103) FROM Cobros CB INNER JOIN Facturas F4 ON F4.idFactura = CB.idFactura WHERE F4.idCliente = F.idCliente ORDER BY CB.Fecha DESC) AS UltimoCobroCliente,
           CONVERT(int, ISNULL(CC.DecimalesCantidad, 2)) AS DecimalesCantidad,
           CONVERT(int, ISNULL(CC.DecimalesPrecio, 2)) AS DecimalesPrecio,
           CONVERT(int, ISNULL(CC.ImprimeDetallePaquete, 0)) AS ImprimeDetallePaquete,
           F.NotariaEscritura AS NotariaEscritura,
           F.DescripcionRetencionUno AS DescripcionRetencionUno,
           F.ImporteRetencionUno AS ImporteRetencionUno,
           F.DescripcionRetencionDos AS DescripcionRetencionDos,
           F.ImporteRetencionDos AS ImporteRetencionDos,
           F.TasaRetencionUno AS TasaRetencionUno,
           F.TasaRetencionDos AS TasaRetencionDos,
           C.Nombre AS NombreCliente,
           C.RFC AS RFCCliente,
           C.Calle AS CalleCliente,
           C.NumeroExterior AS NumeroExteriorCliente,
           C.NumeroInterior AS NumeroInteriorCliente,
           C.Colonia AS ColoniaCliente,
           C.Localidad AS LocalidadCliente,
           C.Municipio AS MunicipioCliente,
           C.Estado AS EstadoCliente,
           C.Pais AS PaisCliente,
           C.CodigoPostal AS CodigoPostalCliente,
           DON.NumeroAutorizacion AS NumeroAutorizacionComplementoDonat,
           DON.fechaAutorizacion AS fechaAutorizacionComplementoDonat,
           DON.leyenda AS leyendaComplementoDonat,
           SPC.NumPerLicoAut AS NumPerLicoAutComplementoConst,
           SPC.Calle AS CalleComplementoConst,
           SPC.NoExterior AS NoExteriorComplementoConst,
           SPC.NoInterior AS NoInteriorComplementoConst,
           SPC.Colonia AS ColoniaComplementoConst,
           SPC.Localidad AS LocalidadComplementoConst,
           SPC.Referencia AS ReferenciaComplementoConst,
           SPC.Municipio AS MunicipioComplementoConst,
           SPC.Estado AS EstadoComplementoConst,
           SPC.CodigoPostal AS CodigoPostalComplementoConst,
           FD.idProductoSeries AS NoSeries,
           FD.PorcientoIEPS AS PorcientoIEPSDetalle1,
           INE.TipoProceso AS INETipoProceso,
           INE.TipoComite AS INETipoComite,
           INE.idContabilidad AS INEidContabilidad,
           INE.ClaveEntidad AS INEClaveEntidad,
           INE.Ambito AS INEAmbito,
           INE.idContabilidadEntidad AS INEidContabilidadEntidad,
           F.DescImpLocalTrasladado AS DescImpLocalTrasladado,
           E.RFC AS RFCEmisor,
           PL.Caducidad AS FechaCaducidad,
           PL.Lote AS DatosLotes,
           CAST(NULL AS varchar(250)) AS PFICClaveVehicular,
           CAST(NULL AS varchar(250)) AS PFICPlaca,
           CAST(NULL AS varchar(250)) AS PFICRFCPF,
           F.UsoCFDi AS UsoCFDi,
           M.Abreviatura AS Moneda,
           P.ClaveProdServ AS ClaveProdServ,
           FCP.Remitente AS Remitente,
           FCP.DomicilioRemitente AS DomicilioRemitente,
           FCP.RFCremitente AS RFCremitente,
           FCP.Destinatario AS Destinatario,
           FCP.DomicilioDestinatario AS DomicilioDestinatario,
           FCP.RFCDestinatario AS RFCDestinatario,
           FCP.Conductor AS Conductor,
           ISNULL(FCP.Placas, FD.Placas) AS Placas,
           CAST(NULL AS varchar(250)) AS OrdenCompra,
           CAST(NULL AS varchar(250)) AS Referencia,
           CAST(NULL AS varchar(250)) AS Partida,
           CAST(NULL AS varchar(250)) AS Planta,
           TD.TipoComprobante AS TipoComprobante,
           F.RFC_PAC AS RFC_PAC,
           1 AS MostrarIVA,
           TP.TipoProducto AS Familia,
           TPD.TipoProductoDetalle AS SubFamilia,
           FD.FechaInicialContrato AS FechaInicialContrato,
           FD.FechaFinalContrato AS FechaFinalContrato,
           P.Imagen AS ImagenProducto,
           C.CodigoCliente AS CodigoCliente,
           C.DiasCredito AS DiasCreditoCliente,
           A.Almacen AS Almacen,
           C.DireccionEntrega AS DireccionEntrega,
           FD.Placas AS PlacasHolograma,
           FD.FolioHolograma AS FolioHolograma,
           dbo.fnUltimaObservacionCliente(C.idCliente) AS ObservacionesCliente,
           FD.ISSH AS ISSHDetalle,
           F.FolioAutoFactura AS FolioAutoFactura,
           DATEADD(day, ISNULL(C.DiasCredito,0), F.Fecha) AS FechaVencimientoCredito,
           CONVERT(decimal(18,6), ISNULL(CC.PorcentajeMoratorio, 0)) AS PorcentajeMoratorio,
           CAST(NULL AS int) AS PesoTotal
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = F.idEmpresa
      LEFT JOIN EmpresaImpuestos EI ON EI.idEmpresa = F.idEmpresa
      LEFT JOIN CONTA_Configuracion CC ON CC.idEmpresa = F.idEmpresa
      LEFT JOIN ProductosDetalle PL ON PL.idProductoDetalle = FD.idProductoLotes
      LEFT JOIN FacturasCartaPorte FCP ON FCP.idFactura = F.idFactura
      LEFT JOIN FacturasComplementoDonatarias DON ON DON.idFactura = F.idFactura
      LEFT JOIN FacturasComplementoServParcialesConst SPC ON SPC.idfactura = F.idFactura
      LEFT JOIN FacturasComplementoINE INE ON INE.idfactura = F.idFactura
     WHERE F.idFactura = @idFactura
     ORDER BY FD.idFacturaDetalle
END
GO

CREATE PROCEDURE dbo.SPFacturaAduana
    @idFactura int = NULL
AS
BEGIN
    -- One document with its lines, for printing.
    SELECT F.idFactura AS idFactura,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SerieCertificado AS SerieCertificado,
           F.CadenaOriginal AS CadenaOriginal,
           F.CadenaOriginalTFD AS CadenaOriginalTFD,
           F.SelloDigital AS SelloDigital,
           F.PorcentajeDescuento AS PorcentajeDescuento,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.SubTotalConDescuento AS SubTotalConDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.Total AS Total,
           F.DatosEnvio AS DatosEnvio,
           FD.Cantidad AS Cantidad,
           FD.PrecioFinal AS PrecioFinal,
           FD.PrecioInicial AS PrecioInicial,
           FD.SubTotalSinDescuentoDetalle AS Importe,
           FD.PorcentajeDescuento AS DetallePorcentajeDescuento,
           FD.ImporteIVA AS DetalleImporteIVA,
           FD.IEPS AS IEPSDetalle,
           FD.tara AS Tara,
           FD.SubTotalSinDescuentoDetalle AS SubTotalSinDescuentoDetalle,
           FD.SubTotalConDescuentoDetalle AS SubTotalConDescuentoDetalle,
           FD.TotalDetalle AS TotalDetalle,
           C.Nombre AS ClienteNombre,
           ISNULL(C.Calle,'') + ' ' + ISNULL(C.NumeroExterior,'') + ' ' + ISNULL(C.NumeroInterior,'') + ', ' + ISNULL(C.Colonia,'') + ', ' + ISNULL(C.Municipio,'') + ', ' + ISNULL(C.Estado,'') + ', C.P. ' + ISNULL(C.CodigoPostal,'') AS DireccionCliente,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.PaginaWeb AS EmisorPaginaWeb,
           ISNULL(FD.DescripcionProducto, P.Producto) AS Producto,
           FD.Observaciones AS ObservacionesProducto,
           UM.UnidadMedida AS UnidadMedida,
           E.LogoTipo AS Logotipo,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           F.TotalLetras AS TotalLetras,
           ISNULL(EX.Calle,'') + ' ' + ISNULL(EX.NumeroExterior,'') + ' ' + ISNULL(EX.NumeroInterior,'') + ', ' + ISNULL(EX.Colonia,'') + ', ' + ISNULL(EX.Municipio,'') + ', ' + ISNULL(EX.Estado,'') + ', C.P. ' + ISNULL(EX.CodigoPostal,'') AS ExpedicionDireccion,
           E.Leyenda AS Leyenda,
           F.ImporteRetIVA AS RetencionIVA,
           F.ImporteISR AS RetencionISR,
           F.ImporteIEPS AS ImporteIEPS,
           F.ImporteIMCD AS ImporteIMCD,
           F.ImporteISSH AS ImporteISSH,
           ISNULL(FD.IdentificadorProducto, P.Identificador) AS Identificador,
           P.Modelo AS Modelo,
           C.Municipio AS Municipio,
           C.Localidad AS Localidad,
           C.Estado AS Estado,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           F.FechaSAT AS FechaSAT,
           F.UUID AS UUID,
           F.SelloSat AS SelloSAT,
           F.noCertificadoSAT AS noCertificadoSAT,
           F.FechaTimbrado AS FechaTimbrado,
           F.Codigobarras AS CodigoBarras,
           dbo.fnIvaVigente(F.idEmpresa) AS IvaVigente,
           EI.RetencionIVA AS RetencionIvaVigente,
           EI.RetencionISR AS RetencionISRVigente,
           CAST(NULL AS varbinary(max)) AS Cedula,
           F.TipoCambio AS TipoCambio,
           F.NumCtaPago AS NumCtaPago,
           E.RegimenFiscal AS RegimenFiscal,
           FD.nombreAlumno AS nombreAlumno,
           FD.CURP AS CURP,
           FD.autRVOE AS autRVOE,
           FD.nivelEducativo AS nivelEducativo,
           FD.ComplementoAduana AS ComplementoAduana,
           FD.ComplementoFechaPedimento AS ComplementoFechaPedimento,
           FD.ComplementoPedimento AS ComplementoPedimento,
           ISNULL(EX.CodigoPostal, E.CodigoPostal) AS LugarExpedicion33,
           ISNULL(EX.CodigoPostal, E.CodigoPostal) AS LugarExpedicion,
           F.Estatus AS Estatus,
           CONVERT(int, dbo.fnIvaVigente(F.idEmpresa)) AS Iva,
           F.Propina AS Propina,
           CP.CondicionesPago AS CondicionesPago,
           P.PorcientoIEPS AS IEPSProducto,
           E.Alias AS Alias,
           EI.RetencionIVA AS PorcientoRetIva,
           EI.RetencionISR AS PorcientoRetISR,
           FD.PorcientoRetIVA AS PorcientoRetIvaDetalle,
           FD.PorcientoISR AS PorcientoRetISRDetalle,
           CONVERT(varchar(20), FD.PorcientoIVA) AS PorcientoIVADetalle,
           FD.PorcientoIEPS AS PorcientoIEPSDetalle,
           U.NombreCompleto AS NombreUsuario,
           E.MensajeFactura AS MensajeFactura,
           FD.CuentaPredial AS CuentaPredial,
           P.PrecioConIVA AS PrecioConIVA,
           C.idCliente AS NumeroCliente,
           V.CodigoComisionista AS CodigoComisionista,
           V.Nombre AS NombreVendedor,
           E.Banco AS Banco,
           E.CuentaBanco AS CuentaBanco,
           E.CLABEBanco AS CLABEBanco,
           FD.RetIVA AS RetIvaDetalle,
           FD.ISR AS ISRDetalle,
           (SELECT CONVERT(int, SUM(F3.Total - dbo.fnFacturaTotalCobrado(F3.idFactura))) FROM Facturas F3 WHERE F3.idCliente = F.idCliente AND ISNULL(F3.Estatus,'A') = 'A') AS Saldo,
           (SELECT TOP 1 CONVERT(varchar(10), CB.Fecha, 103) FROM Cobros CB INNER JOIN Facturas F4 ON F4.idFactura = CB.idFactura WHERE F4.idCliente = F.idCliente ORDER BY CB.Fecha DESC) AS UltimoCobroCliente,
           CONVERT(int, ISNULL(CC.DecimalesCantidad, 2)) AS DecimalesCantidad,
           CONVERT(int, ISNULL(CC.DecimalesPrecio, 2)) AS DecimalesPrecio,
           CONVERT(int, ISNULL(CC.ImprimeDetallePaquete, 0)) AS ImprimeDetallePaquete,
           FD.PorcientoIEPS AS PorcientoIEPSDetalle1,
           E.RFC AS RFCEmisor,
           F.UsoCFDi AS UsoCFDi,
           M.Abreviatura AS Moneda,
           P.ClaveProdServ AS ClaveProdServ,
           TD.TipoComprobante AS TipoComprobante,
           F.RFC_PAC AS RFC_PAC,
           AD.Trafico AS Trafico,
           AD.Pedimento AS Pedimento,
           AD.FechaPedimento AS FechaPedimento,
           AD.EmbarcadoPor AS EmbarcadoPor,
           CONVERT(int, AD.Bultos) AS Bultos,
           AD.Peso AS Peso,
           AD.Mercancia AS Mercancia,
           AD.Proveedor AS Proveedor,
           AD.Factura AS Factura,
           AD.TipoOperacion AS TipoOperacion,
           AD.ImporteTotal AS ImporteTotal,
           AD.TipoCambioPed AS TipoCambioPed,
           AD.ConceptoUno AS ConceptoUno,
           AD.ConceptoDos AS ConceptoDos,
           AD.ConceptoTres AS ConceptoTres,
           AD.ConceptoCuatro AS ConceptoCuatro,
           AD.ImporteUno AS ImporteUno,
           AD.ImporteDos AS ImporteDos,
           AD.ImporteTres AS ImporteTres,
           AD.ImporteCuatro AS ImporteCuatro,
           AD.Remesa AS Remesa,
           AD.GMasterGHouse AS GMasterGHouse,
           CAST(NULL AS decimal(18,6)) AS ClienteImporteUno,
           CAST(NULL AS decimal(18,6)) AS ClienteImporteDos,
           CAST(NULL AS decimal(18,6)) AS ClienteImporteTres,
           CAST(NULL AS decimal(18,6)) AS ClienteImporteCuatro,
           CAST(NULL AS varchar(250)) AS FacturaUno,
           CAST(NULL AS varchar(250)) AS FacturaDos,
           CAST(NULL AS varchar(250)) AS FacturaTres,
           CAST(NULL AS varchar(250)) AS FacturaCuatro
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = F.idEmpresa
      LEFT JOIN EmpresaImpuestos EI ON EI.idEmpresa = F.idEmpresa
      LEFT JOIN CONTA_Configuracion CC ON CC.idEmpresa = F.idEmpresa
      LEFT JOIN ProductosDetalle PL ON PL.idProductoDetalle = FD.idProductoLotes
      LEFT JOIN FacturasAduanaDetalle AD ON AD.idFactura = F.idFactura
     WHERE F.idFactura = @idFactura
     ORDER BY FD.idFacturaDetalle
END
GO

CREATE PROCEDURE dbo.SPFacturaConstConDetalle
    @idFactura int = NULL
AS
BEGIN
    -- One document with its lines, for printing.
    SELECT F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SerieCertificado AS SerieCertificado,
           F.CadenaOriginal AS CadenaOriginal,
           F.CadenaOriginalTFD AS CadenaOriginalTFD,
           F.SelloDigital AS SelloDigital,
           CAST(NULL AS decimal(18,6)) AS SubTotal,
           CONVERT(int, dbo.fnIvaVigente(F.idEmpresa)) AS IVA,
           FD.RetIVA AS RetIVA,
           F.Total AS Total,
           CAST(NULL AS decimal(18,6)) AS Deducciones,
           CAST(NULL AS decimal(18,6)) AS AlcanceLiquido,
           CAST(NULL AS varchar(250)) AS TotalLetrasAlcanceLiquido,
           FF.NombreUno AS NombreUno,
           FF.NombreDos AS NombreDos,
           FF.NombreTres AS NombreTres,
           FF.NombreCuatro AS NombreCuatro,
           FF.NombreCinco AS NombreCinco,
           FF.NombreSeis AS NombreSeis,
           FF.CargoUno AS CargoUno,
           FF.CargoDos AS CargoDos,
           FF.CargoTres AS CargoTres,
           FF.CargoCuatro AS CargoCuatro,
           FF.CargoCinco AS CargoCinco,
           FF.CargoSeis AS CargoSeis,
           FF.AutorizaUno AS AutorizaUno,
           FF.AutorizaDos AS AutorizaDos,
           FF.AutorizaTres AS AutorizaTres,
           FF.AutorizaCuatro AS AutorizaCuatro,
           FF.AutorizaCinco AS AutorizaCinco,
           FF.AutorizaSeis AS AutorizaSeis,
           (SELECT TOP 1 FD1.DescripcionProducto FROM FacturasDetalle FD1 WHERE FD1.idFactura = F.idFactura ORDER BY FD1.idFacturaDetalle) AS Descripcion,
           FD.SubTotalSinDescuentoDetalle AS Importe,
           FD.DescripcionProducto AS Concepto,
           C.Nombre AS ClienteNombre,
           ISNULL(C.Calle,'') + ' ' + ISNULL(C.NumeroExterior,'') + ' ' + ISNULL(C.NumeroInterior,'') + ', ' + ISNULL(C.Colonia,'') + ', ' + ISNULL(C.Municipio,'') + ', ' + ISNULL(C.Estado,'') + ', C.P. ' + ISNULL(C.CodigoPostal,'') AS DireccionCliente,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.PaginaWeb AS EmisorPaginaWeb,
           E.LogoTipo AS Logotipo,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           F.TotalLetras AS TotalLetras,
           ISNULL(EX.Calle,'') + ' ' + ISNULL(EX.NumeroExterior,'') + ' ' + ISNULL(EX.NumeroInterior,'') + ', ' + ISNULL(EX.Colonia,'') + ', ' + ISNULL(EX.Municipio,'') + ', ' + ISNULL(EX.Estado,'') + ', C.P. ' + ISNULL(EX.CodigoPostal,'') AS ExpedicionDireccion,
           C.Municipio AS Municipio,
           C.Estado AS Estado,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           F.FechaSAT AS FechaSAT,
           F.UUID AS UUID,
           F.SelloSat AS SelloSAT,
           F.noCertificadoSAT AS noCertificadoSAT,
           F.FechaTimbrado AS FechaTimbrado,
           F.Codigobarras AS CodigoBarras,
           dbo.fnIvaVigente(F.idEmpresa) AS IvaVigente,
           CAST(NULL AS decimal(18,6)) AS RetIvaVigente,
           CAST(NULL AS varbinary(max)) AS Cedula,
           F.DatosEnvio AS DatosEnvio,
           F.TipoCambio AS TipoCambio,
           F.NumCtaPago AS NumCtaPago,
           E.RegimenFiscal AS RegimenFiscal,
           F.Estatus AS Estatus,
           UM.UnidadMedida AS UnidadMedida,
           CAST(NULL AS decimal(18,6)) AS InspeccionVigilancia,
           E.Alias AS Alias,
           CP.CondicionesPago AS CondicionesPago,
           F.DescripcionRetencionUno AS DescripcionRetencionUno,
           F.DescripcionRetencionDos AS DescripcionRetencionDos,
           F.ImporteRetencionUno AS ImporteRetencionUno,
           F.ImporteRetencionDos AS ImporteRetencionDos,
           F.TasaRetencionUno AS TasaRetencionUno,
           F.TasaRetencionDos AS TasaRetencionDos,
           E.Banco AS Banco,
           E.CuentaBanco AS CuentaBanco,
           E.CLABEBanco AS CLABEBanco,
           P.ClaveProdServ AS ClaveProdServ,
           F.UsoCFDi AS UsoCFDi,
           ISNULL(EX.CodigoPostal, E.CodigoPostal) AS LugarExpedicion33,
           M.Abreviatura AS Moneda,
           TD.TipoComprobante AS TipoComprobante,
           F.RFC_PAC AS RFC_PAC,
           CAST(NULL AS int) AS idFacturaConstConcepto,
           CAST(NULL AS decimal(18,6)) AS AlMillar,
           CAST(NULL AS decimal(18,6)) AS Deduccion5,
           CAST(NULL AS decimal(18,6)) AS Deduccion2
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = F.idEmpresa
      LEFT JOIN EmpresaImpuestos EI ON EI.idEmpresa = F.idEmpresa
      LEFT JOIN CONTA_Configuracion CC ON CC.idEmpresa = F.idEmpresa
      LEFT JOIN ProductosDetalle PL ON PL.idProductoDetalle = FD.idProductoLotes
      LEFT JOIN FacturasConstFirmas FF ON FF.idEmpresa = F.idEmpresa
     WHERE F.idFactura = @idFactura
     ORDER BY FD.idFacturaDetalle
END
GO

CREATE PROCEDURE dbo.SPImprimeCartaPorte
    @idFactura int = NULL
AS
BEGIN
    -- One document with its lines, for printing.
    SELECT F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SerieCertificado AS SerieCertificado,
           F.CadenaOriginal AS CadenaOriginal,
           F.CadenaOriginalTFD AS CadenaOriginalTFD,
           F.SelloDigital AS SelloDigital,
           F.PorcentajeDescuento AS PorcentajeDescuento,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.Total AS Total,
           F.DatosEnvio AS DatosEnvio,
           FD.Cantidad AS Cantidad,
           FD.PrecioFinal AS PrecioFinal,
           FD.PrecioInicial AS PrecioInicial,
           FD.PorcentajeDescuento AS DetallePorcentajeDescuento,
           FD.ImporteIVA AS DetalleImporteIVA,
           C.Nombre AS ClienteNombre,
           ISNULL(C.Calle,'') + ' ' + ISNULL(C.NumeroExterior,'') + ' ' + ISNULL(C.NumeroInterior,'') + ', ' + ISNULL(C.Colonia,'') + ', ' + ISNULL(C.Municipio,'') + ', ' + ISNULL(C.Estado,'') + ', C.P. ' + ISNULL(C.CodigoPostal,'') AS DireccionCliente,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.PaginaWeb AS EmisorPaginaWeb,
           ISNULL(FD.DescripcionProducto, P.Producto) AS Producto,
           FD.Observaciones AS ObservacionesProducto,
           UM.UnidadMedida AS UnidadMedida,
           E.LogoTipo AS Logotipo,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           F.TotalLetras AS TotalLetras,
           ISNULL(EX.Calle,'') + ' ' + ISNULL(EX.NumeroExterior,'') + ' ' + ISNULL(EX.NumeroInterior,'') + ', ' + ISNULL(EX.Colonia,'') + ', ' + ISNULL(EX.Municipio,'') + ', ' + ISNULL(EX.Estado,'') + ', C.P. ' + ISNULL(EX.CodigoPostal,'') AS ExpedicionDireccion,
           E.Leyenda AS Leyenda,
           F.ImporteRetIVA AS RetencionIVA,
           F.ImporteISR AS RetencionISR,
           F.ImporteIEPS AS ImporteIEPS,
           F.ImporteIMCD AS ImporteIMCD,
           F.ImporteISSH AS ImporteISSH,
           ISNULL(FD.IdentificadorProducto, P.Identificador) AS Identificador,
           C.Municipio AS Municipio,
           C.Localidad AS Localidad,
           C.Estado AS Estado,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           F.FechaSAT AS FechaSAT,
           F.UUID AS UUID,
           F.SelloSat AS SelloSAT,
           F.noCertificadoSAT AS noCertificadoSAT,
           F.FechaTimbrado AS FechaTimbrado,
           F.Codigobarras AS CodigoBarras,
           dbo.fnIvaVigente(F.idEmpresa) AS IvaVigente,
           EI.RetencionIVA AS RetencionIvaVigente,
           EI.RetencionISR AS RetencionISRVigente,
           CAST(NULL AS varbinary(max)) AS Cedula,
           F.TipoCambio AS TipoCambio,
           FCP.Remitente AS Remitente,
           FCP.DomicilioRemitente AS DomicilioRemitente,
           FCP.RFCremitente AS RFCremitente,
           FCP.Destinatario AS Destinatario,
           FCP.DomicilioDestinatario AS DomicilioDestinatario,
           FCP.RFCDestinatario AS RFCDestinatario,
           FCP.Conductor AS Conductor,
           ISNULL(FCP.Placas, FD.Placas) AS Placas,
           CAST(NULL AS varchar(250)) AS OrdenCompra,
           C.Referencia AS Referencia,
           CAST(NULL AS varchar(250)) AS Partida,
           CAST(NULL AS varchar(250)) AS Planta,
           F.NumCtaPago AS NumCtaPago,
           E.Alias AS Alias,
           ISNULL(EX.CodigoPostal, E.CodigoPostal) AS LugarExpedicion,
           F.UsoCFDi AS UsoCFDi,
           M.Abreviatura AS Moneda,
           P.ClaveProdServ AS ClaveProdServ,
           EI.RetencionIVA AS PorcientoRetIva,
           EI.RetencionISR AS PorcientoRetISR,
           FD.PorcientoRetIVA AS PorcientoRetIvaDetalle,
           FD.PorcientoISR AS PorcientoRetISRDetalle,
           CONVERT(varchar(20), FD.PorcientoIVA) AS PorcientoIVADetalle,
           FD.PorcientoIEPS AS PorcientoIEPSDetalle
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = F.idEmpresa
      LEFT JOIN EmpresaImpuestos EI ON EI.idEmpresa = F.idEmpresa
      LEFT JOIN CONTA_Configuracion CC ON CC.idEmpresa = F.idEmpresa
      LEFT JOIN ProductosDetalle PL ON PL.idProductoDetalle = FD.idProductoLotes
      LEFT JOIN FacturasCartaPorte FCP ON FCP.idFactura = F.idFactura
     WHERE F.idFactura = @idFactura
     ORDER BY FD.idFacturaDetalle
END
GO

CREATE PROCEDURE dbo.SPImprimeComprobante
    @idFactura int = NULL
AS
BEGIN
    -- One non-fiscal document (ticket, sales note) with its lines, for printing.
    SELECT F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.DatosEnvio AS DatosEnvio,
           FD.Cantidad AS Cantidad,
           FD.PrecioFinal AS PrecioFinal,
           C.Nombre AS ClienteNombre,
           ISNULL(C.Calle,'') + ' ' + ISNULL(C.NumeroExterior,'') + ' ' + ISNULL(C.NumeroInterior,'') + ', ' + ISNULL(C.Colonia,'') + ', ' + ISNULL(C.Municipio,'') + ', ' + ISNULL(C.Estado,'') + ', C.P. ' + ISNULL(C.CodigoPostal,'') AS DireccionCliente,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.PaginaWeb AS EmisorPaginaWeb,
           ISNULL(FD.DescripcionProducto, P.Producto) AS Producto,
           FD.Observaciones AS ObservacionesProducto,
           UM.UnidadMedida AS UnidadMedida,
           E.LogoTipo AS Logotipo,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           F.TotalLetras AS TotalLetras,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = F.idEmpresa
      LEFT JOIN EmpresaImpuestos EI ON EI.idEmpresa = F.idEmpresa
      LEFT JOIN CONTA_Configuracion CC ON CC.idEmpresa = F.idEmpresa
      LEFT JOIN ProductosDetalle PL ON PL.idProductoDetalle = FD.idProductoLotes
     WHERE F.idFactura = @idFactura
     ORDER BY FD.idFacturaDetalle
END
GO

CREATE PROCEDURE dbo.SPImprimeComplementoPagos
    @idFactura int = NULL
AS
BEGIN
    -- One payment receipt (CFDI with payment complement) with the documents it pays, for printing.
    SELECT F.idFactura AS idFactura,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SerieCertificado AS SerieCertificado,
           F.CadenaOriginal AS CadenaOriginal,
           F.CadenaOriginalTFD AS CadenaOriginalTFD,
           F.SelloDigital AS SelloDigital,
           F.SubTotalConDescuento AS SubTotalConDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.Total AS Total,
           F.DatosEnvio AS DatosEnvio,
           C.Nombre AS ClienteNombre,
           ISNULL(C.Calle,'') + ' ' + ISNULL(C.NumeroExterior,'') + ' ' + ISNULL(C.NumeroInterior,'') + ', ' + ISNULL(C.Colonia,'') + ', ' + ISNULL(C.Municipio,'') + ', ' + ISNULL(C.Estado,'') + ', C.P. ' + ISNULL(C.CodigoPostal,'') AS DireccionCliente,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.PaginaWeb AS EmisorPaginaWeb,
           E.LogoTipo AS Logotipo,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           F.TotalLetras AS TotalLetras,
           ISNULL(EX.Calle,'') + ' ' + ISNULL(EX.NumeroExterior,'') + ' ' + ISNULL(EX.NumeroInterior,'') + ', ' + ISNULL(EX.Colonia,'') + ', ' + ISNULL(EX.Municipio,'') + ', ' + ISNULL(EX.Estado,'') + ', C.P. ' + ISNULL(EX.CodigoPostal,'') AS ExpedicionDireccion,
           F.FechaSAT AS FechaSAT,
           F.UUID AS UUID,
           F.SelloSat AS SelloSAT,
           F.noCertificadoSAT AS noCertificadoSAT,
           F.FechaTimbrado AS FechaTimbrado,
           F.Codigobarras AS CodigoBarras,
           E.RegimenFiscal AS RegimenFiscal,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           ISNULL(EX.CodigoPostal, E.CodigoPostal) AS LugarExpedicion,
           F.Estatus AS Estatus,
           E.Alias AS Alias,
           E.MensajeFactura AS MensajeFactura,
           E.RFC AS RFCEmisor,
           F.UsoCFDi AS UsoCFDi,
           M.Abreviatura AS Moneda,
           CPG.idComplementoPago AS idComplementoPago,
           FPC.ClaveFormaPago + ' ' + FPC.FormaPago AS FormaPagoComplemento,
           CPG.Moneda AS Moneda1,
           CPG.FechaPago AS FechaPago,
           CPG.NumOperacion AS NumOperacion,
           CPG.Monto AS Monto,
           CPG.TipoCambio AS TipoCambio,
           CPG.RfcEmisorCtaOrd AS RfcEmisorCtaOrd,
           CPG.NomBancoOrdExt AS NomBancoOrdExt,
           CPG.CtaOrdenante AS CtaOrdenante,
           CPG.RfcEmisorCtaBen AS RfcEmisorCtaBen,
           CPG.CtaBeneficiario AS CtaBeneficiario,
           CPG.TipoCadenaPago AS TipoCadenaPago,
           CPG.CertPago AS CertPago,
           CPG.CadPago AS CadPago,
           CPG.SelloPago AS SelloPago,
           PD.idComplementoPagoDetalle AS idComplementoPagoDR,
           PD.idFacturaRelacionada AS idFacturaRelacionada,
           PD.UUID AS UUIDDR,
           PD.Serie AS SerieDR,
           PD.Folio AS FolioDR,
           PD.MonedaDR AS MonedaDR,
           PD.TipoCambioDR AS TipoCambioDR,
           PD.idMetodoDePagoDR AS MetodoPagoDR,
           PD.NumParcialidad AS NumParcialidad,
           PD.ImpSaldoAnt AS ImpSaldoAnt,
           PD.ImpPagado AS ImpPagado,
           PD.ImpSaldoInsoluto AS ImpSaldoInsoluto,
           F.RFC_PAC AS RFC_PAC
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = F.idEmpresa
      LEFT JOIN FacturasComplementoPagos CPG ON CPG.idFactura = F.idFactura
      LEFT JOIN FormaPago33 FPC ON FPC.ClaveFormaPago = CPG.idFormaPago
      LEFT JOIN FacturasComplementoPagosDetalle PD ON PD.idComplementoPago = CPG.idComplementoPago
      LEFT JOIN MetodoPago33 MPD ON MPD.ClaveMetodoPago = PD.idMetodoDePagoDR
     WHERE F.idFactura = @idFactura
     ORDER BY CPG.idComplementoPago, PD.idComplementoPagoDetalle
END
GO

CREATE PROCEDURE dbo.SPImprimePolizaServicio
    @idPoliza int = NULL
AS
BEGIN
    -- One service policy with its invoice, for printing.
    SELECT PZ.Numero AS Numero,
           PZ.FechaInicio AS FechaInicio,
           PZ.FechaFin AS FechaFin,
           PZ.Observaciones AS Observaciones,
           CONVERT(varchar(10), F.FechaSAT, 103) AS FechaSAT,
           F.Total AS Total,
           F.SubTotalConDescuento AS SubTotalConDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.TotalLetras AS TotalLetras,
           F.UUID AS UUID,
           C.RFC AS RFCCliente,
           C.Nombre AS NombreCliente,
           C.Calle AS CalleCliente,
           C.NumeroExterior AS NumExtCliente,
           C.NumeroInterior AS NumIntCliente,
           C.Colonia AS ColoniaCliente,
           C.Localidad AS LocalidadCliente,
           C.Municipio AS MunicipioCliente,
           C.Estado AS EstadoCliente,
           C.Pais AS PaisCliente,
           C.CodigoPostal AS CPCliente,
           E.Nombre AS NombreEmisor,
           E.RFC AS RFCEmisor,
           E.Calle AS CalleEmisor,
           E.NumeroExterior AS NumExtEmisor,
           E.NumeroInterior AS NumIntEmisor,
           E.Colonia AS ColoniaEmisor,
           E.Localidad AS LocalidadEmisor,
           E.Municipio AS MunicipioEmisor,
           E.Estado AS EstadoEmisor,
           E.Pais AS PaisEmisor,
           E.CodigoPostal AS CPEmisor,
           E.LogoTipo AS Logotipo
      FROM Polizas PZ
      INNER JOIN Facturas F ON F.idFactura = PZ.idFactura
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE PZ.idPoliza = @idPoliza
END
GO

CREATE PROCEDURE dbo.SPFacturaCFDiRelacionado
    @idFactura int = NULL
AS
BEGIN
    -- The CFDI a document relates to.
    SELECT FR.idFactura AS idFactura,
           FR.UUID AS UUID,
           F.TipoRelacion AS Clave,
           ISNULL(CTR.ClaveTipoRelacion + ' ' + CTR.TipoRelacion, F.TipoRelacion) AS TipoRelacion
      FROM FacturasCFDiRelacionados FR
      INNER JOIN Facturas F ON F.idFactura = FR.idFactura
      LEFT JOIN CatalogoTipoRelacion CTR ON CTR.ClaveTipoRelacion = F.TipoRelacion
     WHERE FR.idFactura = @idFactura
END
GO

CREATE PROCEDURE dbo.SPFacturaComplementoLeyendasFiscales
    @idFactura int = NULL
AS
BEGIN
    -- The tax legends of a document.
    SELECT LF.idFactura AS idFactura,
           LF.DisposicionFiscal AS LeyendasFiscalesDisposicionFiscal,
           LF.Norma AS LeyendasFiscalesNorma,
           LF.TextoLeyenda AS LeyendasFiscalesTextoLeyenda
      FROM FacturasComplementoLeyendasFiscales LF
     WHERE LF.idFactura = @idFactura
END
GO

CREATE PROCEDURE dbo.SPCotizacion
    @idCotizacion int = NULL
AS
BEGIN
    -- One quote with its lines, for printing.
    SELECT CONVERT(varchar(20), CT.NumeroCotizacion) AS NumeroCotizacion,
           CT.Fecha AS Fecha,
           CT.PorcentajeDescuento AS PorcentajeDescuento,
           CT.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           CT.ImporteDescuento AS ImporteDescuento,
           CT.ImporteIVA AS ImporteIVA,
           CT.Total AS Total,
           CT.Observaciones AS Observaciones,
           CD.Cantidad AS Cantidad,
           CD.Precio AS Precio,
           CD.PrecioFinal AS PrecioFinal,
           CD.PorcentajeDescuento AS DetallePorcentajeDescuento,
           CT.CantidadLetra AS CantidadLetra,
           C.Nombre AS ClienteNombre,
           ISNULL(CT.NombreCliente, C.Nombre) AS NombreCliente,
           ISNULL(C.Calle,'') + ' ' + ISNULL(C.NumeroExterior,'') + ' ' + ISNULL(C.NumeroInterior,'') + ', ' + ISNULL(C.Colonia,'') + ', ' + ISNULL(C.Municipio,'') + ', ' + ISNULL(C.Estado,'') + ', C.P. ' + ISNULL(C.CodigoPostal,'') AS DireccionCliente,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.PaginaWeb AS EmisorPaginaWeb,
           P.Producto AS Producto,
           UM.UnidadMedida AS UnidadMedida,
           E.LogoTipo AS Logotipo,
           P.Identificador AS Identificador,
           P.Modelo AS Modelo,
           C.Municipio AS Municipio,
           C.Estado AS Estado,
           CD.ObservacionesDetalle AS ObservacionesProducto,
           U.NombreCompleto AS NombreCompleto,
           CAST(NULL AS varchar(250)) AS Puesto,
           E.Leyenda AS LeyendaCotizacion,
           E.Banco AS Banco,
           E.CuentaBanco AS CuentaBanco,
           E.CLABEBanco AS CLABEBanco,
           CONVERT(int, ISNULL(CT.ImprimirModelo,0)) AS ImprimirModelo,
           CONVERT(int, ISNULL(CT.ImprimirClave,0)) AS ImprimirClave,
           CT.ImporteIEPS AS ImporteIEPS,
           P.Imagen AS Imagen,
           CD.LargoCristal AS LargoCristal,
           CD.AnchoCristal AS AnchoCristal,
           CD.esServicioCristal AS esServicioCristal,
           CD.Lado1 AS Lado1,
           CD.Lado2 AS Lado2,
           CD.Lado3 AS Lado3,
           CD.Lado4 AS Lado4,
           V.CodigoComisionista AS CodigoComisionista,
           V.Nombre AS NombreComisionista,
           C.CodigoCliente AS CodigoCliente,
           C.Telefonos AS TelefonosCliente
      FROM Cotizaciones CT
      LEFT JOIN CotizacionesDetalle CD ON CD.idCotizacion = CT.idCotizacion
      LEFT JOIN Cliente C ON C.idCliente = CT.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = CT.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = CT.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = CT.idVendedor
      LEFT JOIN Productos P ON P.idProducto = CD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE CT.idCotizacion = @idCotizacion
     ORDER BY CD.idCotizacionDetalle
END
GO

CREATE PROCEDURE dbo.SPPedidosCliente
    @idPedidoCliente int = NULL
AS
BEGIN
    -- One customer order with its lines, for printing.
    SELECT CONVERT(varchar(20), PC.NumeroPedidoCliente) AS NumeroPedidoCliente,
           PC.Fecha AS Fecha,
           PC.Observaciones AS Observaciones,
           PCD.Cantidad AS Cantidad,
           PCD.Precio AS Precio,
           PCD.PrecioFinal AS PrecioFinal,
           PCD.PorcentajeDescuento AS DetallePorcentajeDescuento,
           PCD.ObservacionesDetalle AS ObservacionesDetalle,
           ISNULL(PCD.Descripcion, P.Producto) AS Producto,
           PCD.SubTotalSinDescuentoDetalle AS Importe,
           PCD.SubTotalSinDescuentoDetalle AS SubTotalSinDescuento,
           PCD.SubTotalConDescuentoDetalle AS SubTotalConDescuento,
           PCD.DescuentoDetalle AS Descuento,
           PCD.IvaDetalle AS IVADetalle,
           PCD.TotalDetalle AS TotalDetalle,
           PC.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           PC.ImporteDescuento AS ImporteDescuento,
           PC.ImporteIVA AS ImporteIVA,
           PC.ImporteIEPS AS ImporteIEPS,
           PC.CantidadLetra AS cantidadLetra,
           ISNULL(PC.NombreCliente, C.Nombre) AS ClienteNombre,
           ISNULL(C.Calle,'') + ' ' + ISNULL(C.NumeroExterior,'') + ' ' + ISNULL(C.NumeroInterior,'') + ', ' + ISNULL(C.Colonia,'') + ', ' + ISNULL(C.Municipio,'') + ', ' + ISNULL(C.Estado,'') + ', C.P. ' + ISNULL(C.CodigoPostal,'') AS DireccionCliente,
           C.Telefonos AS Telefonos,
           C.email AS email,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.PaginaWeb AS EmisorPaginaWeb,
           UM.UnidadMedida AS UnidadMedida,
           E.LogoTipo AS Logotipo,
           P.Identificador AS Identificador,
           P.Modelo AS Modelo,
           C.Municipio AS Municipio,
           C.Estado AS Estado,
           A.Almacen AS Almacen,
           U.NombreCompleto AS Usuario,
           V.Nombre AS Vendedor
      FROM PedidosCliente PC
      LEFT JOIN PedidosClienteDetalle PCD ON PCD.idPedidoCliente = PC.idPedidoCliente
      LEFT JOIN Cliente C ON C.idCliente = PC.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = PC.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = PC.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = PC.idVendedor
      LEFT JOIN Productos P ON P.idProducto = PCD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
     WHERE PC.idPedidoCliente = @idPedidoCliente
     ORDER BY PCD.idPedidoClienteDetalle
END
GO

CREATE PROCEDURE dbo.SPCotizacionesPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idVendedor int = NULL,
    @CotizacionesListar varchar(max) = NULL,
    @idProceso int = NULL,
    @Facturado int = NULL,
    @idCanal int = NULL,
    @idGiro int = NULL
AS
BEGIN
    -- Quotes of the period; @Facturado as FillFacturado lists it: 1 = invoiced, 0 = not invoiced, -1 = all.
    SELECT CT.idCotizacion AS idCotizacion,
           CONVERT(int, CT.NumeroCotizacion) AS NumeroCotizacion,
           CT.Fecha AS Fecha,
           CT.SubTotalAntesDescuento - ISNULL(CT.ImporteDescuento,0) AS SubTotal,
           CT.ImporteDescuento AS ImporteDescuento,
           CT.ImporteIVA AS ImporteIVA,
           CT.Total AS Total,
           F.Serie AS Serie,
           F.Folio AS Folio,
           F.Total AS TotalFactura,
           ISNULL(CT.NombreCliente, C.Nombre) AS ClienteNombre,
           C.RFC AS RFC,
           E.Nombre AS EmisorNombre,
           V.Nombre AS NombreVendedor,
           CT.idProceso AS idProcesoTempladora,
           PT.ClaveProcesoTempladora AS Estatus,
           ISNULL(PT.Color, 0) AS Color,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           CT.RutaPDF AS RutaPDF
      FROM Cotizaciones CT
      LEFT JOIN Cliente C ON C.idCliente = CT.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = CT.idEmpresa
      LEFT JOIN Comisionista V ON V.idComisionista = CT.idVendedor
      LEFT JOIN Facturas F ON F.idFactura = CT.idFactura
      LEFT JOIN ProcesoTempladora PT ON PT.idProcesoTempladora = CT.idProceso
     WHERE CT.idEmpresa = @idEmpresa
       AND CT.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@idVendedor,0) = 0 OR CT.idVendedor = @idVendedor)
       AND (ISNULL(@CotizacionesListar,'') = '' OR ',' + REPLACE(@CotizacionesListar,' ','') + ',' LIKE '%,' + CONVERT(varchar(20), CT.idCotizacion) + ',%')
       AND (ISNULL(@idProceso,0) = 0 OR CT.idProceso = @idProceso)
       AND (ISNULL(@Facturado,-1) = -1 OR (@Facturado = 1 AND ISNULL(CT.idFactura,0) <> 0) OR (@Facturado = 0 AND ISNULL(CT.idFactura,0) = 0))
       AND (ISNULL(@idCanal,0) = 0 OR CT.idCanal = @idCanal)
       AND (ISNULL(@idGiro,0) = 0 OR C.idGiroComercial = @idGiro)
     ORDER BY CT.Fecha
END
GO

CREATE PROCEDURE dbo.SPCotizacionesParaFacturarPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @Folio int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Quotes of the period not yet invoiced.
    SELECT CT.NumeroCotizacion AS Folio,
           CT.Fecha AS Fecha,
           ISNULL(CT.NombreCliente, C.Nombre) AS Cliente,
           C.RFC AS RFC,
           CT.idCotizacion AS idCotizacion,
           CT.idCliente AS idCliente,
           CT.SubTotalAntesDescuento - ISNULL(CT.ImporteDescuento,0) AS SubTotalConDescuento,
           CT.ImporteIVA AS ImporteIVA,
           CT.Total AS Total
      FROM Cotizaciones CT
      LEFT JOIN Cliente C ON C.idCliente = CT.idCliente
     WHERE CT.idEmpresa = @idEmpresa
       AND CT.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND CT.idFactura IS NULL
       AND ISNULL(CT.Estatus,'A') = 'A'
       AND (ISNULL(@Folio,0) = 0 OR CT.NumeroCotizacion = @Folio)
     ORDER BY CT.Fecha
END
GO

CREATE PROCEDURE dbo.SPPedidosPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idUsuario varchar(250) = NULL,
    @Facturado varchar(250) = NULL,
    @idComisionista int = NULL
AS
BEGIN
    -- Customer orders of the period; @Facturado as FillFacturado lists it: 1 = invoiced, 0 = not invoiced, -1 = all.
    SELECT PC.idPedidoCliente AS idPedidoCliente,
           PC.idEmpresa AS idEmpresa,
           PC.idCliente AS idCliente,
           ISNULL(PC.NombreCliente, C.Nombre) AS NombreCliente,
           CONVERT(int, PC.NumeroPedidoCliente) AS NumeroPedidoCliente,
           PC.Fecha AS Fecha,
           PC.PorcentajeDescuento AS PorcentajeDescuento,
           PC.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           PC.ImporteDescuento AS ImporteDescuento,
           PC.ImporteIVA AS ImporteIVA,
           PC.SubTotalAntesDescuento - ISNULL(PC.ImporteDescuento,0) + ISNULL(PC.ImporteIVA,0) + ISNULL(PC.ImporteIEPS,0) AS Total,
           PC.Observaciones AS Observaciones,
           PC.idFactura AS idFactura,
           PC.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario,
           PC.RutaPDF AS RutaPDF,
           PC.CantidadLetra AS CantidadLetra,
           CONVERT(bit, CASE WHEN PC.idFactura IS NULL THEN 0 ELSE 1 END) AS Facturado,
           ISNULL(F.Serie,'') + CONVERT(varchar(20), F.Folio) AS FolioFacturaPedidoFacturado,
           F.Total AS TotalFactura,
           V.Nombre AS Vendedor,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM PedidosCliente PC
      LEFT JOIN Cliente C ON C.idCliente = PC.idCliente
      LEFT JOIN Usuarios U ON U.idUsuario = PC.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = PC.idVendedor
      LEFT JOIN Facturas F ON F.idFactura = PC.idFactura
     WHERE PC.idEmpresa = @idEmpresa
       AND PC.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@idUsuario,'') IN ('','0') OR PC.idUsuario = @idUsuario)
       AND (ISNULL(@Facturado,'') IN ('','-1') OR (@Facturado = '1' AND ISNULL(PC.idFactura,0) <> 0) OR (@Facturado = '0' AND ISNULL(PC.idFactura,0) = 0))
       AND (ISNULL(@idComisionista,0) = 0 OR PC.idVendedor = @idComisionista)
     ORDER BY PC.Fecha
END
GO

CREATE PROCEDURE dbo.SPTransferencia
    @idTransferencia int = NULL
AS
BEGIN
    -- One transfer between warehouses with its lines, for printing.
    SELECT TR.idTransferencia AS idTransferencia,
           TR.idEmpresa AS idEmpresa,
           TR.idAlmacenOrigen AS idAlmacenOrigen,
           TR.idAlmacenDestino AS idAlmacenDestino,
           TR.Fecha AS Fecha,
           TR.NumeroTransferencia AS NumeroTransferencia,
           TR.Observaciones AS Observaciones,
           TR.Estatus AS Estatus,
           TR.idUsuario AS idUsuario,
           U.NombreCompleto AS NombreCompleto,
           TRD.Cantidad AS Cantidad,
           P.Identificador AS Identificador,
           P.Producto AS Producto,
           P.Modelo AS Modelo,
           ISNULL(P.PrecioConIVA, ISNULL(P.Precio,0) * (1 + ISNULL(P.AplicaIVA,0) * dbo.fnIvaVigente(P.idEmpresa) / 100)) AS PrecioConIva,
           P.PrecioCompra AS PrecioCompra,
           AO.Almacen AS Origen,
           AD.Almacen AS Destino,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.LogoTipo AS Logotipo,
           TRD.NoSeries AS NoSeries
      FROM Transferencias TR
      LEFT JOIN TransferenciasDetalle TRD ON TRD.idTransferencia = TR.idTransferencia
      LEFT JOIN Productos P ON P.idProducto = TRD.idProducto
      LEFT JOIN Almacenes AO ON AO.idAlmacen = TR.idAlmacenOrigen
      LEFT JOIN Almacenes AD ON AD.idAlmacen = TR.idAlmacenDestino
      LEFT JOIN Usuarios U ON U.idUsuario = TR.idUsuario
      LEFT JOIN Empresa E ON E.idEmpresa = TR.idEmpresa
     WHERE TR.idTransferencia = @idTransferencia
     ORDER BY TRD.idTransferenciaDetalle
END
GO

CREATE PROCEDURE dbo.SPDentalOrdenTrabajo
    @idDentalOrdenTrabajo int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- One dental work order, for printing.
    SELECT DO.idDentalOrdenTrabajo AS idDentalOrdenTrabajo,
           DO.idEmpresa AS idEmpresa,
           DO.idCliente AS idCliente,
           DO.NumeroOrdenTrabajo AS NumeroOrdenTrabajo,
           DO.NombrePaciente AS NombrePaciente,
           DO.EdadPaciente AS EdadPaciente,
           DO.SexoPaciente AS SexoPaciente,
           DO.FechaInicio AS FechaInicio,
           DO.TipoTrabajo AS TipoTrabajo,
           DO.NumeroUnidades AS NumeroUnidades,
           DO.FechaPruebas AS FechaPruebas,
           DO.FechaTermino AS FechaTermino,
           DO.HacerPruebaDe AS HacerPruebaDe,
           DO.Observaciones AS Observaciones,
           C.Nombre AS ClienteNombre,
           ISNULL(C.Calle,'') + ' ' + ISNULL(C.NumeroExterior,'') + ' ' + ISNULL(C.NumeroInterior,'') + ', ' + ISNULL(C.Colonia,'') + ', ' + ISNULL(C.Municipio,'') + ', ' + ISNULL(C.Estado,'') + ', C.P. ' + ISNULL(C.CodigoPostal,'') AS DireccionCliente,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.LogoTipo AS Logotipo,
           C.Municipio AS Municipio,
           C.Estado AS Estado
      FROM DentalOrdenTrabajo DO
      LEFT JOIN Cliente C ON C.idCliente = DO.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = DO.idEmpresa
     WHERE DO.idDentalOrdenTrabajo = @idDentalOrdenTrabajo
       AND (ISNULL(@idEmpresa,0) = 0 OR DO.idEmpresa = @idEmpresa)
END
GO

CREATE PROCEDURE dbo.SPPedaceriaMovimiento
    @idPedaceriaMovimiento int = NULL
AS
BEGIN
    -- One offcuts movement with its lines, for printing.
    SELECT PMD.idProductoPedaceria AS idProductoPedaceria,
           CONVERT(varchar(20), PM.Operacion) AS Operacion,
           PM.Estatus AS Estatus,
           PM.Numero AS Numero,
           PM.NumeroNotaVenta AS NumeroNotaVenta,
           PM.Fecha AS Fecha,
           PM.Observaciones AS Observaciones,
           PM.SubTotal AS SubTotal,
           PM.IVA AS IVA,
           PM.Total AS Total,
           PP.idProducto AS idProducto,
           P.Producto AS Producto,
           PP.Descripcion AS Descripcion,
           PMD.Cantidad AS Cantidad,
           PMD.PrecioFinal AS PrecioFinal,
           PMD.SubTotal AS SubTotalDetalle,
           PMD.IVA AS IVADetalle,
           PMD.Total AS TotalDetalle
      FROM ProductoPedaceriaMovimiento PM
      LEFT JOIN ProductoPedaceriaMovimientoDetalle PMD ON PMD.idPedaceriaMovimiento = PM.idPedaceriaMovimiento
      LEFT JOIN ProductoPedaceria PP ON PP.idProductoPedaceria = PMD.idProductoPedaceria
      LEFT JOIN Productos P ON P.idProducto = PP.idProducto
     WHERE PM.idPedaceriaMovimiento = @idPedaceriaMovimiento
END
GO

CREATE PROCEDURE dbo.SPNominaMovimiento12
    @idNominaMovimiento int = NULL
AS
BEGIN
    -- One payroll receipt with its employee and payroll data, for printing.
    SELECT EM.NumeroEmpleado AS NumeroEmpleado,
           EM.NombreEmpleado AS NombreEmpleado,
           EM.RFC AS RFC,
           EM.Calle AS Calle,
           EM.NumeroExterior AS NumExterior,
           EM.NumeroInterior AS NumInterior,
           EM.Colonia AS Colonia,
           EM.Localidad AS Localidad,
           EM.Municipio AS Municipio,
           EM.Estado AS Estado,
           EM.CodigoPostal AS CodigoPostal,
           EM.Pais AS Pais,
           EM.CURP AS CURP,
           NTR.ClaveTipoRegimen AS ClaveTipoRegimen,
           EM.NumSeguridadSocial AS NumSeguridadSocial,
           N.FechaPago AS FechaPagar,
           N.FechaInicialPago AS FechaIniPago,
           N.FechaFinalPago AS FechaFinPago,
           N.NumDiasPagados AS NumDiasPagados,
           ND.Departamento AS Departamento,
           EM.CLABE AS CLABE,
           NB.ClaveBanco AS ClaveBanco,
           EM.FechaInicioRelLaboral AS FechaInicioRelLaboral,
           NM.Antiguedad AS Antiguedad,
           EM.Puesto AS Puesto,
           NTC.ClaveTipoContrato AS TipoContrato,
           NTJ.ClaveTipoJornada AS TipoJornada,
           NPP.ClavePeriodicidadPago AS PeriodicidadPago,
           EM.SalarioBaseCotApor AS SalarioBaseCotAport,
           NRP.ClaveRiesgoPuesto AS ClaveRiesgoPuesto,
           EM.SalarioDiarioIntegrado AS SalarioDiarioIntegrado,
           NM.NETO AS Neto,
           NM.TotalPercepciones AS TotalPercepciones,
           NM.TotalOtroPago AS TotalOtroPago,
           NM.TotalDeducciones AS TotalDeducciones,
           NM.ISR AS ISR,
           NM.TotalIncapacidad AS TotalIncapacidad,
           NM.TotalHorasExtra AS TotalHorasExtra,
           NM.Serie AS Serie,
           NM.Folio AS Folio,
           NM.Fecha AS Fecha,
           NM.FechaSAT AS FechaSAT,
           NM.SerieCertificado AS SerieCertificado,
           NM.Certificado AS Certificado,
           NM.CadenaOriginal AS CadenaOriginal,
           NM.CadenaOriginalTFD AS CadenaOriginalTFD,
           NM.SelloDigital AS SelloDigital,
           NM.Estatus AS Estatus,
           CAST(NULL AS varchar(250)) AS TotalLetras,
           NM.UUID AS UUID,
           NM.SelloSat AS SelloSAT,
           NM.noCertificadoSAT AS noCertificadoSAT,
           NM.FechaTimbrado AS FechaTimbrado,
           NM.codigobarras AS CodigoBarras,
           NM.LlavePrivada AS LlavePrivada,
           NM.RutaCertificado AS RutaCertificado,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.LogoTipo AS Logotipo,
           ISNULL(EX.Municipio, E.Municipio) AS MunicipioExpedicion,
           ISNULL(EX.Localidad, E.Localidad) AS LocalidadExpedicion,
           ISNULL(EX.Estado, E.Estado) AS EstadoExpedicion,
           ISNULL(EM.RegistroPatronal, E.RegistroPatronal) AS RegistroPatronal,
           ISNULL(EM.Calle,'') + ' ' + ISNULL(EM.NumeroExterior,'') + ', ' + ISNULL(EM.Colonia,'') + ', ' + ISNULL(EM.Municipio,'') AS EmpleadoDireccion,
           ISNULL(EX.CodigoPostal, E.CodigoPostal) AS LugarExpedicion,
           N.Descripcion AS Observaciones,
           N.idTipoNomina AS idTipoNomina
      FROM NOMINA_Movimientos NM
      LEFT JOIN NOMINA N ON N.idNomina = NM.idNomina
      LEFT JOIN Empleados EM ON EM.idEmpleado = NM.idEmpleado
      LEFT JOIN Empresa E ON E.idEmpresa = NM.idEmpresa
      LEFT JOIN NOMINA_Departamento ND ON ND.idDepartamento = EM.idDepartamento
      LEFT JOIN NOMINA_Banco NB ON NB.idBanco = EM.idBanco
      LEFT JOIN NOMINA_RiesgoPuesto NRP ON NRP.idRiesgoPuesto = EM.idRiesgoPuesto
      LEFT JOIN NOMINA_TipoContrato NTC ON NTC.idTipoContrato = EM.idTipoContrato
      LEFT JOIN NOMINA_TipoJornada NTJ ON NTJ.idTipoJornada = EM.idTipoJornada
      LEFT JOIN NOMINA_TipoRegimen NTR ON NTR.idTipoRegimen = EM.idTipoRegimen
      LEFT JOIN NOMINA_PeriodicidadPago NPP ON NPP.idPeriodicidadPago = N.idPeriodicidadPago
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = NM.idEmpresa
     WHERE NM.idNominaMovimiento = @idNominaMovimiento
END
GO

CREATE PROCEDURE dbo.SPNominaRecibo
    @idNominaMovimiento int = NULL
AS
BEGIN
    -- One payroll receipt with what stamping it needs, every column as text (the caller copies them into Strings); dates as yyyy-mm-dd.
    SELECT ISNULL(CONVERT(varchar(max), NM.Antiguedad), '') AS Antiguedad,
           ISNULL(CONVERT(varchar(max), EM.Calle), '') AS Calle,
           ISNULL(CONVERT(varchar(max), (SELECT TOP 1 EC.Certificado FROM EmpresaCertificado EC WHERE EC.idEmpresa = NM.idEmpresa ORDER BY EC.idEmpresaCertificado DESC)), '') AS Certificado,
           ISNULL(CONVERT(varchar(max), EM.CLABE), '') AS CLABE,
           ISNULL(CONVERT(varchar(max), NB.ClaveBanco), '') AS ClaveBanco,
           ISNULL(CONVERT(varchar(max), NRP.ClaveRiesgoPuesto), '') AS ClaveRiesgoPuesto,
           ISNULL(CONVERT(varchar(max), NTR.ClaveTipoRegimen), '') AS ClaveTipoRegimen,
           ISNULL(CONVERT(varchar(max), EM.CodigoPostal), '') AS CodigoPostal,
           ISNULL(CONVERT(varchar(max), EM.Colonia), '') AS Colonia,
           ISNULL(CONVERT(varchar(max), EM.CURP), '') AS CURP,
           ISNULL(CONVERT(varchar(max), ND.Departamento), '') AS Departamento,
           ISNULL(CONVERT(varchar(max), EM.eMail), '') AS eMail,
           ISNULL(CONVERT(varchar(max), EM.Estado), '') AS Estado,
           ISNULL(CONVERT(varchar(max), NM.Estatus), '') AS Estatus,
           ISNULL(CONVERT(varchar(10), NM.Fecha, 120), '') AS Fecha,
           ISNULL(CONVERT(varchar(10), N.FechaFinalPago, 120), '') AS FechaFinalPago,
           ISNULL(CONVERT(varchar(10), N.FechaInicialPago, 120), '') AS FechaInicialPago,
           ISNULL(CONVERT(varchar(10), EM.FechaInicioRelLaboral, 120), '') AS FechaInicioRelLaboral,
           ISNULL(CONVERT(varchar(10), N.FechaPago, 120), '') AS FechaPago,
           ISNULL(CONVERT(varchar(19), NM.FechaSAT, 120), '') AS FechaSAT,
           ISNULL(CONVERT(varchar(max), NM.Folio), '') AS Folio,
           ISNULL(CONVERT(varchar(max), NM.idEmpleado), '') AS idEmpleado,
           ISNULL(CONVERT(varchar(max), NM.idEmpresa), '') AS idEmpresa,
           ISNULL(CONVERT(varchar(max), NM.idNomina), '') AS idNomina,
           ISNULL(CONVERT(varchar(max), NM.idNominaMovimiento), '') AS idNominaMovimiento,
           ISNULL(CONVERT(varchar(max), ISNULL(NM.idPlantillaRecibo, EM.idPlantillaRecibo)), '') AS idPlantillaRecibo,
           ISNULL(CONVERT(varchar(max), NM.ISR), '') AS ISR,
           ISNULL(CONVERT(varchar(max), (SELECT TOP 1 EC.LlavePrivada FROM EmpresaCertificado EC WHERE EC.idEmpresa = NM.idEmpresa ORDER BY EC.idEmpresaCertificado DESC)), '') AS LlavePrivada,
           ISNULL(CONVERT(varchar(max), EM.Localidad), '') AS Localidad,
           ISNULL(CONVERT(varchar(max), EM.Municipio), '') AS Municipio,
           ISNULL(CONVERT(varchar(max), NM.NETO), '') AS Neto,
           ISNULL(CONVERT(varchar(max), EM.NombreEmpleado), '') AS NombreEmpleado,
           ISNULL(CONVERT(varchar(max), N.NumDiasPagados), '') AS NumDiasPagados,
           ISNULL(CONVERT(varchar(max), EM.NumeroEmpleado), '') AS NumeroEmpleado,
           ISNULL(CONVERT(varchar(max), EM.NumeroExterior), '') AS NumeroExterior,
           ISNULL(CONVERT(varchar(max), EM.NumeroInterior), '') AS NumeroInterior,
           ISNULL(CONVERT(varchar(max), EM.NumSeguridadSocial), '') AS NumSeguridadSocial,
           ISNULL(CONVERT(varchar(max), EM.Pais), '') AS Pais,
           ISNULL(CONVERT(varchar(max), NPP.ClavePeriodicidadPago), '') AS PeriodicidadPago,
           ISNULL(CONVERT(varchar(max), EM.Puesto), '') AS Puesto,
           ISNULL(CONVERT(varchar(max), EM.RFC), '') AS RFC,
           ISNULL(CONVERT(varchar(max), (SELECT TOP 1 EC.RutaCertificado FROM EmpresaCertificado EC WHERE EC.idEmpresa = NM.idEmpresa ORDER BY EC.idEmpresaCertificado DESC)), '') AS RutaCertificado,
           ISNULL(CONVERT(varchar(max), EM.SalarioBaseCotApor), '') AS SalarioBaseCotAport,
           ISNULL(CONVERT(varchar(max), EM.SalarioDiarioIntegrado), '') AS SalarioDiarioIntegrado,
           ISNULL(CONVERT(varchar(max), NM.Serie), '') AS Serie,
           ISNULL(CONVERT(varchar(max), (SELECT TOP 1 EC.Serie FROM EmpresaCertificado EC WHERE EC.idEmpresa = NM.idEmpresa ORDER BY EC.idEmpresaCertificado DESC)), '') AS SerieCertificado,
           ISNULL(CONVERT(varchar(max), NTC.ClaveTipoContrato), '') AS TipoContrato,
           ISNULL(CONVERT(varchar(max), NTJ.ClaveTipoJornada), '') AS TipoJornada,
           ISNULL(CONVERT(varchar(max), NM.TotalDeducciones), '') AS TotalDeducciones,
           ISNULL(CONVERT(varchar(max), NM.TotalHorasExtra), '') AS TotalHorasExtra,
           ISNULL(CONVERT(varchar(max), NM.TotalIncapacidad), '') AS TotalIncapacidad,
           ISNULL(CONVERT(varchar(max), NM.TotalPercepciones), '') AS TotalPercepciones,
           ISNULL(CONVERT(varchar(max), NM.TotalOtroPago), '') AS TotalOtroPago,
           ISNULL(CONVERT(varchar(max), NM.TotalSueldos), '') AS TotalSueldos,
           ISNULL(CONVERT(varchar(max), NM.TotalSeparacionIndemnizacion), '') AS TotalSeparacionIndemnizacion,
           ISNULL(CONVERT(varchar(max), NM.TotalJubilacionPensionRetiro), '') AS TotalJubilacionPensionRetiro,
           ISNULL(CONVERT(varchar(max), NM.RutaXML), '') AS RutaXML,
           ISNULL(CONVERT(varchar(max), NM.UUID), '') AS UUID,
           ISNULL(CONVERT(varchar(max), EM.Sindicalizado), '') AS Sindicalizado,
           ISNULL(CONVERT(varchar(max), EM.RfcPatronOrigen), '') AS RfcPatronOrigen,
           ISNULL(CONVERT(varchar(max), EM.ClaveEntFed), '') AS ClaveEntFed,
           ISNULL(CONVERT(varchar(max), N.idOrigenRecurso), '') AS idOrigenRecurso,
           ISNULL(CONVERT(varchar(max), N.MontoRecursoPropio), '') AS MontoRecursoPropio,
           ISNULL(CONVERT(varchar(max), ISNULL(EM.RegistroPatronal, E.RegistroPatronal)), '') AS RegistroPatronal,
           ISNULL(CONVERT(varchar(max), NM.TipoRelacion), '') AS TipoRelacion
      FROM NOMINA_Movimientos NM
      LEFT JOIN NOMINA N ON N.idNomina = NM.idNomina
      LEFT JOIN Empleados EM ON EM.idEmpleado = NM.idEmpleado
      LEFT JOIN Empresa E ON E.idEmpresa = NM.idEmpresa
      LEFT JOIN NOMINA_Departamento ND ON ND.idDepartamento = EM.idDepartamento
      LEFT JOIN NOMINA_Banco NB ON NB.idBanco = EM.idBanco
      LEFT JOIN NOMINA_RiesgoPuesto NRP ON NRP.idRiesgoPuesto = EM.idRiesgoPuesto
      LEFT JOIN NOMINA_TipoContrato NTC ON NTC.idTipoContrato = EM.idTipoContrato
      LEFT JOIN NOMINA_TipoJornada NTJ ON NTJ.idTipoJornada = EM.idTipoJornada
      LEFT JOIN NOMINA_TipoRegimen NTR ON NTR.idTipoRegimen = EM.idTipoRegimen
      LEFT JOIN NOMINA_PeriodicidadPago NPP ON NPP.idPeriodicidadPago = N.idPeriodicidadPago
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = NM.idEmpresa
     WHERE NM.idNominaMovimiento = @idNominaMovimiento
END
GO

CREATE PROCEDURE dbo.SPNominaRecibosxFechaPago
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Payroll receipts paid between the two dates.
    SELECT EM.NumeroEmpleado AS NumeroEmpleado,
           EM.NombreEmpleado AS NombreEmpleado,
           EM.RFC AS RFC,
           EM.CURP AS CURP,
           N.FechaPago AS FechaPagar,
           N.FechaInicialPago AS FechaIniPago,
           N.FechaFinalPago AS FechaFinPago,
           N.NumDiasPagados AS NumDiasPagados,
           NM.NETO AS Neto,
           NM.TotalPercepciones AS TotalPercepciones,
           NM.TotalOtroPago AS TotalOtroPago,
           NM.TotalDeducciones AS TotalDeducciones,
           NM.ISR AS ISR,
           NM.TotalIncapacidad AS TotalIncapacidad,
           NM.TotalHorasExtra AS TotalHorasExtra,
           NM.Serie AS Serie,
           NM.Folio AS Folio,
           NM.Estatus AS Estatus,
           NM.UUID AS UUID,
           NM.FechaTimbrado AS FechaTimbrado,
           NM.RutaXML AS RutaXML,
           E.Nombre AS EmisorNombre
      FROM NOMINA_Movimientos NM
      LEFT JOIN NOMINA N ON N.idNomina = NM.idNomina
      LEFT JOIN Empleados EM ON EM.idEmpleado = NM.idEmpleado
      LEFT JOIN Empresa E ON E.idEmpresa = NM.idEmpresa
      LEFT JOIN NOMINA_Departamento ND ON ND.idDepartamento = EM.idDepartamento
      LEFT JOIN NOMINA_Banco NB ON NB.idBanco = EM.idBanco
      LEFT JOIN NOMINA_RiesgoPuesto NRP ON NRP.idRiesgoPuesto = EM.idRiesgoPuesto
      LEFT JOIN NOMINA_TipoContrato NTC ON NTC.idTipoContrato = EM.idTipoContrato
      LEFT JOIN NOMINA_TipoJornada NTJ ON NTJ.idTipoJornada = EM.idTipoJornada
      LEFT JOIN NOMINA_TipoRegimen NTR ON NTR.idTipoRegimen = EM.idTipoRegimen
      LEFT JOIN NOMINA_PeriodicidadPago NPP ON NPP.idPeriodicidadPago = N.idPeriodicidadPago
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = NM.idEmpresa
     WHERE NM.idEmpresa = @idEmpresa
       AND N.FechaPago BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(NM.Estatus,'A') <> 'C'
     ORDER BY N.FechaPago, EM.NumeroEmpleado
END
GO

CREATE PROCEDURE dbo.SPNominaRecibosCanceladosxFechaPago
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Cancelled payroll receipts paid between the two dates.
    SELECT EM.NumeroEmpleado AS NumeroEmpleado,
           EM.NombreEmpleado AS NombreEmpleado,
           EM.RFC AS RFC,
           EM.CURP AS CURP,
           N.FechaPago AS FechaPagar,
           N.FechaInicialPago AS FechaIniPago,
           N.FechaFinalPago AS FechaFinPago,
           N.NumDiasPagados AS NumDiasPagados,
           NM.NETO AS Neto,
           NM.TotalPercepciones AS TotalPercepciones,
           NM.TotalDeducciones AS TotalDeducciones,
           NM.ISR AS ISR,
           NM.TotalIncapacidad AS TotalIncapacidad,
           NM.TotalHorasExtra AS TotalHorasExtra,
           NM.Serie AS Serie,
           NM.Folio AS Folio,
           NM.Estatus AS Estatus,
           NM.UUID AS UUID,
           NM.FechaTimbrado AS FechaTimbrado,
           NM.RutaXML AS RutaXML,
           E.Nombre AS EmisorNombre,
           NM.RutaCertificado AS RutaCertificado
      FROM NOMINA_Movimientos NM
      LEFT JOIN NOMINA N ON N.idNomina = NM.idNomina
      LEFT JOIN Empleados EM ON EM.idEmpleado = NM.idEmpleado
      LEFT JOIN Empresa E ON E.idEmpresa = NM.idEmpresa
      LEFT JOIN NOMINA_Departamento ND ON ND.idDepartamento = EM.idDepartamento
      LEFT JOIN NOMINA_Banco NB ON NB.idBanco = EM.idBanco
      LEFT JOIN NOMINA_RiesgoPuesto NRP ON NRP.idRiesgoPuesto = EM.idRiesgoPuesto
      LEFT JOIN NOMINA_TipoContrato NTC ON NTC.idTipoContrato = EM.idTipoContrato
      LEFT JOIN NOMINA_TipoJornada NTJ ON NTJ.idTipoJornada = EM.idTipoJornada
      LEFT JOIN NOMINA_TipoRegimen NTR ON NTR.idTipoRegimen = EM.idTipoRegimen
      LEFT JOIN NOMINA_PeriodicidadPago NPP ON NPP.idPeriodicidadPago = N.idPeriodicidadPago
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = NM.idEmpresa
     WHERE NM.idEmpresa = @idEmpresa
       AND N.FechaPago BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND NM.Estatus = 'C'
     ORDER BY N.FechaPago, EM.NumeroEmpleado
END
GO

CREATE PROCEDURE dbo.SPNominaRecibosEmpleadoPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpleado int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- An employee's payroll receipts paid between the two dates.
    SELECT EM.NumeroEmpleado AS NumeroEmpleado,
           EM.NombreEmpleado AS NombreEmpleado,
           EM.RFC AS RFC,
           EM.CURP AS CURP,
           N.FechaPago AS FechaPagar,
           N.FechaInicialPago AS FechaIniPago,
           N.FechaFinalPago AS FechaFinPago,
           N.NumDiasPagados AS NumDiasPagados,
           NM.NETO AS Neto,
           NM.TotalPercepciones AS TotalPercepciones,
           NM.TotalOtroPago AS TotalOtroPago,
           NM.TotalDeducciones AS TotalDeducciones,
           NM.ISR AS ISR,
           NM.TotalIncapacidad AS TotalIncapacidad,
           NM.TotalHorasExtra AS TotalHorasExtra,
           NM.Serie AS Serie,
           NM.Folio AS Folio,
           NM.Estatus AS Estatus,
           NM.UUID AS UUID,
           NM.FechaTimbrado AS FechaTimbrado,
           NM.RutaXML AS RutaXML,
           E.Nombre AS EmisorNombre,
           NM.idEmpleado AS idEmpleado
      FROM NOMINA_Movimientos NM
      LEFT JOIN NOMINA N ON N.idNomina = NM.idNomina
      LEFT JOIN Empleados EM ON EM.idEmpleado = NM.idEmpleado
      LEFT JOIN Empresa E ON E.idEmpresa = NM.idEmpresa
      LEFT JOIN NOMINA_Departamento ND ON ND.idDepartamento = EM.idDepartamento
      LEFT JOIN NOMINA_Banco NB ON NB.idBanco = EM.idBanco
      LEFT JOIN NOMINA_RiesgoPuesto NRP ON NRP.idRiesgoPuesto = EM.idRiesgoPuesto
      LEFT JOIN NOMINA_TipoContrato NTC ON NTC.idTipoContrato = EM.idTipoContrato
      LEFT JOIN NOMINA_TipoJornada NTJ ON NTJ.idTipoJornada = EM.idTipoJornada
      LEFT JOIN NOMINA_TipoRegimen NTR ON NTR.idTipoRegimen = EM.idTipoRegimen
      LEFT JOIN NOMINA_PeriodicidadPago NPP ON NPP.idPeriodicidadPago = N.idPeriodicidadPago
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = NM.idEmpresa
     WHERE NM.idEmpresa = @idEmpresa
       AND N.FechaPago BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@idEmpleado,0) = 0 OR NM.idEmpleado = @idEmpleado)
     ORDER BY N.FechaPago
END
GO

CREATE PROCEDURE dbo.SPNominaMovimientoDeducciones
    @idNominaMovimiento int = NULL
AS
BEGIN
    -- The lines of one payroll receipt.
    SELECT X.idNominaDeduccion AS idNominaDeduccion,
           X.idNominaMovimiento AS idNominaMovimiento,
           X.TipoDeduccion AS TipoDeduccion,
           X.ClaveDeduccion AS ClaveDeduccion,
           X.ConceptoDeduccion AS ConceptoDeduccion,
           X.ImporteGravadoDeduccion AS ImporteGravadoDeduccion,
           X.ImporteExentoDeduccion AS ImporteExentoDeduccion,
           X.ObservacionesDeduccion AS ObservacionesDeduccion
      FROM NOMINA_MovimientosDeducciones X
     WHERE X.idNominaMovimiento = @idNominaMovimiento
     ORDER BY X.idNominaDeduccion
END
GO

CREATE PROCEDURE dbo.SPNominaMovimientoHorasExtra
    @idNominaMovimiento int = NULL
AS
BEGIN
    -- The lines of one payroll receipt.
    SELECT X.idNominaHoraExtra AS idNominaHoraExtra,
           X.idNominaMovimiento AS idNominaMovimiento,
           X.Dias AS Dias,
           X.TipoHoras AS TipoHoras,
           X.HorasExtra AS HorasExtra,
           X.ImportePagadoHorasExtra AS ImportePagadoHorasExtra
      FROM NOMINA_MovimientosHorasExtras X
     WHERE X.idNominaMovimiento = @idNominaMovimiento
     ORDER BY X.idNominaHoraExtra
END
GO

CREATE PROCEDURE dbo.SPNominaMovimientoIncapacidad
    @idNominaMovimiento int = NULL
AS
BEGIN
    -- The lines of one payroll receipt.
    SELECT X.idNominaIncapacidad AS idNominaIncapacidad,
           X.idNominaMovimiento AS idNominaMovimiento,
           X.DiasIncapacidad AS DiasIncapacidad,
           X.TipoIncapacidad AS TipoIncapacidad,
           X.ConceptoIncapacidad AS ConceptoIncapacidad,
           X.DescuentoIncapacidad AS DescuentoIncapacidad
      FROM NOMINA_MovimientosIncapacidad X
     WHERE X.idNominaMovimiento = @idNominaMovimiento
     ORDER BY X.idNominaIncapacidad
END
GO

CREATE PROCEDURE dbo.SPNominaMovimientoOtrosPagos
    @idNominaMovimiento int = NULL
AS
BEGIN
    -- The lines of one payroll receipt.
    SELECT X.idNominaOtroPago AS idNominaOtroPago,
           X.idNominaMovimiento AS idNominaMovimiento,
           X.TipoOtroPago AS TipoOtroPago,
           X.ClaveOtroPago AS ClaveOtroPago,
           X.ConceptoOtroPago AS ConceptoOtroPago,
           X.ImporteOtroPago AS ImporteOtroPago,
           X.SubsidioCausado AS SubsidioCausado,
           X.SaldoAFavor AS SaldoAFavor,
           X.Anno AS Anno,
           X.RemanenteSalFav AS RemanenteSalFav
      FROM NOMINA_MovimientosOtroPago X
     WHERE X.idNominaMovimiento = @idNominaMovimiento
     ORDER BY X.idNominaOtroPago
END
GO

CREATE PROCEDURE dbo.SPNominaMovimientoPercepciones
    @idNominaMovimiento int = NULL
AS
BEGIN
    -- The lines of one payroll receipt.
    SELECT X.idNominaPercepcion AS idNominaPercepcion,
           X.idNominaMovimiento AS idNominaMovimiento,
           X.TipoPercepcion AS TipoPercepcion,
           X.ClavePercepcion AS ClavePercepcion,
           X.ConceptoPercepcion AS ConceptoPercepcion,
           X.ImporteGravadoPercepcion AS ImporteGravadoPercepcion,
           X.ImporteExentoPercepcion AS ImporteExentoPercepcion,
           X.ObservacionesPercepcion AS ObservacionesPercepcion,
           X.ValorMercado AS ValorMercado,
           X.PrecioAlOtorgarse AS PrecioAlOtorgarse,
           X.TotalPagado AS TotalPagado,
           X.NumAnosServicio AS NumAnosServicio,
           X.UltimoSueldoMensOrd AS UltimoSueldoMensOrd,
           X.IngresoAcumulable AS IngresoAcumulable,
           X.IngresoNoAcumulable AS IngresoNoAcumulable,
           X.MontoDiario AS MontoDiario,
           X.TotalUnaExhibicion AS TotalUnaExhibicion,
           X.TotalParcialidad AS TotalParcialidad,
           X.IngresoAcumulablePension AS IngresoAcumulablePension,
           X.IngresoNoAcumulablePension AS IngresoNoAcumulablePension
      FROM NOMINA_MovimientosPercepciones X
     WHERE X.idNominaMovimiento = @idNominaMovimiento
     ORDER BY X.idNominaPercepcion
END
GO

CREATE PROCEDURE dbo.SPRetencionesPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Withholding certificates issued between the two dates.
    SELECT R.idCFDIRetencion AS idCFDIRetencion,
           R.idEmpresa AS idEmpresa,
           R.FolioInterno AS FolioInterno,
           R.SelloDigital AS SelloDigital,
           R.NumeroCertificado AS NumeroCertificado,
           R.Certificado AS Certificado,
           CONVERT(varchar(30), R.FechaExpedicion) AS FechaExpedicion,
           R.ClaveRetencion AS ClaveRetencion,
           R.DescripcionRetencion AS DescripcionRetencion,
           R.RFCEmisor AS RFCEmisor,
           R.NombreEmisor AS NombreEmisor,
           R.CURPEmisor AS CURPEmisor,
           R.NacionalidadReceptor AS NacionalidadReceptor,
           R.RFCReceptor AS RFCReceptor,
           R.NombreReceptor AS NombreReceptor,
           R.CURPReceptor AS CURPReceptor,
           R.NumeroRegistroFiscalExtranjero AS NumeroRegistroFiscalExtranjero,
           R.MesInicial AS MesInicial,
           R.MesFinal AS MesFinal,
           R.RutaCertificado AS RutaCertificado,
           R.Ejercicio AS Ejercicio,
           R.MontoTotalOperacion AS MontoTotalOperacion,
           R.MontoTotalGravado AS MontoTotalGravado,
           R.MontoTotalExento AS MontoTotalExento,
           R.MontoTotalRetenido AS MontoTotalRetenido,
           R.UUID AS UUID,
           R.Observaciones AS Observaciones,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           R.RutaXML AS RutaXML
      FROM RET_CFDIRetencion R
     WHERE R.idEmpresa = @idEmpresa
       AND R.FechaExpedicion BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(R.Estatus,'A') <> 'C'
     ORDER BY R.FechaExpedicion, R.FolioInterno
END
GO

CREATE PROCEDURE dbo.SPRetencionesCanceladasPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Withholding certificates cancelled between the two dates.
    SELECT R.idCFDIRetencion AS idCFDIRetencion,
           R.idEmpresa AS idEmpresa,
           R.FolioInterno AS FolioInterno,
           R.SelloDigital AS SelloDigital,
           R.NumeroCertificado AS NumeroCertificado,
           R.Certificado AS Certificado,
           CONVERT(varchar(30), R.FechaExpedicion) AS FechaExpedicion,
           R.ClaveRetencion AS ClaveRetencion,
           R.DescripcionRetencion AS DescripcionRetencion,
           R.RFCEmisor AS RFCEmisor,
           R.NombreEmisor AS NombreEmisor,
           R.CURPEmisor AS CURPEmisor,
           R.NacionalidadReceptor AS NacionalidadReceptor,
           R.RFCReceptor AS RFCReceptor,
           R.NombreReceptor AS NombreReceptor,
           R.CURPReceptor AS CURPReceptor,
           R.NumeroRegistroFiscalExtranjero AS NumeroRegistroFiscalExtranjero,
           R.MesInicial AS MesInicial,
           R.MesFinal AS MesFinal,
           R.RutaCertificado AS RutaCertificado,
           R.Ejercicio AS Ejercicio,
           R.MontoTotalOperacion AS MontoTotalOperacion,
           R.MontoTotalGravado AS MontoTotalGravado,
           R.MontoTotalExento AS MontoTotalExento,
           R.MontoTotalRetenido AS MontoTotalRetenido,
           R.UUID AS UUID,
           R.Observaciones AS Observaciones,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           R.RutaXML AS RutaXML
      FROM RET_CFDIRetencion R
     WHERE R.idEmpresa = @idEmpresa
       AND ISNULL(R.FechaCancelacion, R.FechaExpedicion) BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND R.Estatus = 'C'
     ORDER BY R.FechaExpedicion, R.FolioInterno
END
GO

CREATE PROCEDURE dbo.SPComisionesGeneradasPorFecha
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idComisionista int = NULL,
    @idUsuario int = NULL
AS
BEGIN
    -- Commissions generated by the documents of the period.
    SELECT FC.idFacturaComisionista AS idFacturaComisionista,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           F.Fecha AS Fecha,
           V.Nombre AS Comisionista,
           TCO.TipoComisionista AS TipoComisionista,
           C.Nombre AS Cliente,
           FC.MontoOriginal AS MontoOriginal,
           FC.MontoBase AS MontoBase,
           FC.PorcentajeComision AS PorcentajeComision,
           FC.ImporteComision AS ImporteComision,
           FC.Comentarios AS Comentarios,
           F.RutaXML AS RutaXML,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           F.idFactura AS idFactura,
           CONVERT(varchar(10), ISNULL(FC.Nivel,1)) AS Nivel
      FROM FacturaComisionista FC
      INNER JOIN Facturas F ON F.idFactura = FC.idfactura
      LEFT JOIN Comisionista V ON V.idComisionista = FC.idComisionista
      LEFT JOIN TipoComisionista TCO ON TCO.idTipoComisionista = V.idTipoComisionista
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idComisionista,0) = 0 OR FC.idComisionista = @idComisionista)
       AND (ISNULL(@idUsuario,0) = 0 OR FC.idUsuario = @idUsuario)
     ORDER BY V.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPComisionesPagadas
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idComisionista int = NULL,
    @idUsuario int = NULL
AS
BEGIN
    -- Commissions of the period already paid in full.
    SELECT FC.idFacturaComisionista AS idFacturaComisionista,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           F.Fecha AS Fecha,
           V.Nombre AS Comisionista,
           TCO.TipoComisionista AS TipoComisionista,
           C.Nombre AS Cliente,
           FC.MontoOriginal AS MontoOriginal,
           FC.MontoBase AS MontoBase,
           FC.PorcentajeComision AS PorcentajeComision,
           FC.ImporteComision AS ImporteComision,
           FC.Comentarios AS Comentarios,
           F.RutaXML AS RutaXML,
           dbo.fnComisionesTotalPagado(FC.idFacturaComisionista) AS Pagado,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           F.idFactura AS idFactura,
           CONVERT(varchar(10), ISNULL(FC.Nivel,1)) AS Nivel
      FROM FacturaComisionista FC
      INNER JOIN Facturas F ON F.idFactura = FC.idfactura
      LEFT JOIN Comisionista V ON V.idComisionista = FC.idComisionista
      LEFT JOIN TipoComisionista TCO ON TCO.idTipoComisionista = V.idTipoComisionista
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idComisionista,0) = 0 OR FC.idComisionista = @idComisionista)
       AND (ISNULL(@idUsuario,0) = 0 OR FC.idUsuario = @idUsuario)
       AND dbo.fnComisionesTotalPagado(FC.idFacturaComisionista) >= FC.ImporteComision
     ORDER BY V.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPComisionesPorPagar
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idComisionista int = NULL,
    @idUsuario int = NULL
AS
BEGIN
    -- Commissions of the period with a balance to pay.
    SELECT FC.idFacturaComisionista AS idFacturaComisionista,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           F.Fecha AS Fecha,
           V.Nombre AS Comisionista,
           TCO.TipoComisionista AS TipoComisionista,
           C.Nombre AS Cliente,
           FC.MontoOriginal AS MontoOriginal,
           FC.MontoBase AS MontoBase,
           FC.PorcentajeComision AS PorcentajeComision,
           FC.ImporteComision AS ImporteComision,
           FC.Comentarios AS Comentarios,
           F.RutaXML AS RutaXML,
           dbo.fnComisionesTotalPagado(FC.idFacturaComisionista) AS Pagado,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal,
           F.idFactura AS idFactura,
           CONVERT(varchar(10), ISNULL(FC.Nivel,1)) AS Nivel
      FROM FacturaComisionista FC
      INNER JOIN Facturas F ON F.idFactura = FC.idfactura
      LEFT JOIN Comisionista V ON V.idComisionista = FC.idComisionista
      LEFT JOIN TipoComisionista TCO ON TCO.idTipoComisionista = V.idTipoComisionista
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND (ISNULL(@idComisionista,0) = 0 OR FC.idComisionista = @idComisionista)
       AND (ISNULL(@idUsuario,0) = 0 OR FC.idUsuario = @idUsuario)
       AND dbo.fnComisionesTotalPagado(FC.idFacturaComisionista) < ISNULL(FC.ImporteComision,0)
     ORDER BY V.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPFacturaComisionista
    @idFacturaComisionista int = NULL
AS
BEGIN
    -- One commission record, for printing.
    SELECT FC.idFacturaComisionista AS idFacturaComisionista,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           F.Fecha AS Fecha,
           V.Nombre AS Comisionista,
           C.Nombre AS Cliente,
           FC.MontoOriginal AS MontoOriginal,
           FC.MontoBase AS MontoBase,
           FC.PorcentajeComision AS PorcentajeComision,
           FC.ImporteComision AS ImporteComision,
           FC.Comentarios AS Comentarios,
           E.Nombre AS EmisorNombre
      FROM FacturaComisionista FC
      INNER JOIN Facturas F ON F.idFactura = FC.idfactura
      LEFT JOIN Comisionista V ON V.idComisionista = FC.idComisionista
      LEFT JOIN TipoComisionista TCO ON TCO.idTipoComisionista = V.idTipoComisionista
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE FC.idFacturaComisionista = @idFacturaComisionista
END
GO

CREATE PROCEDURE dbo.SPPagosComisiones
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Commission payments made between the two dates.
    SELECT PCM.idPagoComision AS idPagoComision,
           PCM.idFacturaComision AS idFacturaComision,
           PCM.idTipoOperacion AS idTipoOperacion,
           PCM.Fecha AS Fecha,
           PCM.Cantidad AS Cantidad,
           PCM.NumeroDocumento AS NumeroDocumento,
           V.Nombre AS Comisionista,
           TCO.TipoComisionista AS TipoComisionista,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           TOPR.TipoOperacion AS Operacion,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM FacturaComisionista FC
      INNER JOIN Facturas F ON F.idFactura = FC.idfactura
      LEFT JOIN Comisionista V ON V.idComisionista = FC.idComisionista
      LEFT JOIN TipoComisionista TCO ON TCO.idTipoComisionista = V.idTipoComisionista
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      INNER JOIN PagosComisiones PCM ON PCM.idFacturaComision = FC.idFacturaComisionista
      LEFT JOIN TipoOperacion TOPR ON TOPR.idTipoOperacion = PCM.idTipoOperacion
     WHERE F.idEmpresa = @idEmpresa
       AND PCM.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
     ORDER BY PCM.Fecha
END
GO

CREATE PROCEDURE dbo.SPProductosConComision
    @idEmpresa int = NULL,
    @idTipoProducto int = NULL
AS
BEGIN
    -- Products with the commission their family pays on the margin.
    SELECT P.Producto AS Producto,
           TP.TipoProducto AS Familia,
           TPD.TipoProductoDetalle AS SubFamilia,
           P.PrecioCompra AS Costo,
           P.Precio AS Precio,
           ISNULL(P.PrecioConIVA, P.Precio) AS PrecioVenta,
           ISNULL(P.Precio,0) - ISNULL(P.PrecioCompra,0) AS utilidad,
           ISNULL(TP.PorcentajeComision,0) AS PorcentajeComision,
           (ISNULL(P.Precio,0) - ISNULL(P.PrecioCompra,0)) * ISNULL(TP.PorcentajeComision,0) / 100 AS ImporteComision
      FROM Productos P
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
     WHERE P.idEmpresa = @idEmpresa
       AND ISNULL(P.Estatus,'A') = 'A'
       AND (ISNULL(@idTipoProducto,0) = 0 OR P.idTipoProducto = @idTipoProducto)
     ORDER BY TP.TipoProducto, P.Producto
END
GO

CREATE PROCEDURE dbo.SPFacturasParaComisionesPorFecha
    @Mes int = NULL,
    @Anno int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Active documents of the month, with the sales agent of the client and whether a commission is recorded for them.
    SELECT CONVERT(bit, CASE WHEN EXISTS (SELECT 1 FROM FacturaComisionista FC WHERE FC.idfactura = F.idFactura) THEN 1 ELSE 0 END) AS Comisionado,
           ISNULL(V.Nombre,'') AS Comisionista, F.Folio, ISNULL(F.Serie,'') AS Serie, ISNULL(C.Nombre,'') AS ClienteNombre, ISNULL(C.RFC,'') AS RFC, F.idFactura,
           ISNULL(F.SubTotalConDescuento,0) AS SubTotal, ISNULL(F.ImporteIVA,0) AS ImporteIVA, ISNULL(F.Total,0) AS Total
      FROM Facturas F
      INNER JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Comisionista V ON V.idComisionista = ISNULL(F.idVendedor, C.idComisionista)
     WHERE F.idEmpresa = @idEmpresa AND MONTH(F.Fecha) = @Mes AND YEAR(F.Fecha) = @Anno AND ISNULL(F.Estatus,'A') = 'A'
     ORDER BY F.Fecha, F.Folio
END
GO

CREATE PROCEDURE dbo.SPObrasGasto
    @idGasto int = NULL
AS
BEGIN
    -- One works expense with its lines, for printing.
    SELECT OG.TipoDocumento AS TipoDocumento,
           OG.Folio AS Folio,
           OG.Fecha AS Fecha,
           OG.Total AS Total,
           OG.Observaciones AS Observaciones,
           EM.NombreEmpleado AS Empleado,
           ER.NombreEmpleado AS EmpleadoResponsable,
           OGD.Modelo AS Modelo,
           OGD.Familia AS Familia,
           OGD.Descripcion AS Descripcion,
           OGD.Importe AS Importe,
           OGD.Observaciones AS ObservacionesDetalle,
           UM.ClaveUnidadMedida AS ClaveUnidadMedida,
           PR.Nombre AS Proveedor
      FROM ObrasGasto OG
      LEFT JOIN ObrasGastoDetalle OGD ON OGD.idObraGasto = OG.idObraGasto
      LEFT JOIN Empleados EM ON EM.idEmpleado = OG.idEmpleado
      LEFT JOIN Empleados ER ON ER.idEmpleado = OG.idEmpleadoResponsable
      LEFT JOIN Productos P ON P.idProducto = OGD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN Proveedor PR ON PR.idProveedor = OGD.idProveedor
     WHERE OG.idObraGasto = @idGasto
     ORDER BY OGD.idObraGastoDetalle
END
GO

CREATE PROCEDURE dbo.SPViaticosObra
    @idObra int = NULL
AS
BEGIN
    -- Travel expenses proven against one works.
    SELECT VC.idViaticoComprobacion AS idViaticoComprobacion,
           VC.idViatico AS idViatico,
           VC.idTipoViatico AS idTipoViatico,
           VC.idObra AS idObra,
           O.Descripcion AS Obra,
           EM.NombreEmpleado AS Empleado,
           TVI.TipoViatico AS TipoViatico,
           VC.NumeroDocumento AS NumeroDocumento,
           VC.FechaComprobacion AS Fecha,
           VC.Importe AS Importe,
           VC.Observaciones AS Observaciones
      FROM ViaticoComprobacion VC
      LEFT JOIN Viaticos VI ON VI.idViatico = VC.idViatico
      LEFT JOIN Obras O ON O.idObra = VC.idObra
      LEFT JOIN Empleados EM ON EM.idEmpleado = VI.idEmpleado
      LEFT JOIN TipoViatico TVI ON TVI.idTipoViatico = VC.idTipoViatico
     WHERE VC.idObra = @idObra
     ORDER BY VC.FechaComprobacion
END
GO

CREATE PROCEDURE dbo.SPEliminarObrasGastoDetalle
    @idGasto int = NULL
AS
BEGIN
    DELETE FROM ObrasGastoDetalle WHERE idObraGasto = @idGasto
END
GO

CREATE PROCEDURE dbo.SPGraficasVentasMensuales
    @Anno int = NULL,
    @idEmpresa int = NULL,
    @idComisionista int = NULL
AS
BEGIN
    -- Sales per month of a year.
    SELECT MONTH(F.Fecha) AS Mes, ISNULL(SUM(F.Total),0) AS Total
      FROM Facturas F
     WHERE F.idEmpresa = @idEmpresa AND ISNULL(F.Estatus,'A') = 'A' AND YEAR(F.Fecha) = @Anno AND (ISNULL(@idComisionista,0) = 0 OR F.idVendedor = @idComisionista)
     GROUP BY MONTH(F.Fecha)
     ORDER BY MONTH(F.Fecha)
END
GO

CREATE PROCEDURE dbo.SPGraficasVentasDiarias
    @Anno int = NULL,
    @Mes int = NULL,
    @idEmpresa int = NULL,
    @idComisionista int = NULL
AS
BEGIN
    -- Sales per day of a month.
    SELECT DAY(F.Fecha) AS Dia, ISNULL(SUM(F.Total),0) AS Total
      FROM Facturas F
     WHERE F.idEmpresa = @idEmpresa AND ISNULL(F.Estatus,'A') = 'A' AND YEAR(F.Fecha) = @Anno AND MONTH(F.Fecha) = @Mes AND (ISNULL(@idComisionista,0) = 0 OR F.idVendedor = @idComisionista)
     GROUP BY DAY(F.Fecha)
     ORDER BY DAY(F.Fecha)
END
GO

CREATE PROCEDURE dbo.SPGraficasVentasAnuales
    @AnnoInicial varchar(250) = NULL,
    @AnnoFinal varchar(250) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Sales per year between two years.
    SELECT YEAR(F.Fecha) AS [Año], ISNULL(SUM(F.Total),0) AS Total
      FROM Facturas F
     WHERE F.idEmpresa = @idEmpresa AND ISNULL(F.Estatus,'A') = 'A' AND YEAR(F.Fecha) BETWEEN @AnnoInicial AND @AnnoFinal
     GROUP BY YEAR(F.Fecha)
     ORDER BY YEAR(F.Fecha)
END
GO

CREATE PROCEDURE dbo.SPGraficasVentasFamilia
    @Anno int = NULL,
    @Mes int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Sales per product family in a month (0 = the whole year).
    SELECT ISNULL(TP.TipoProducto, 'Sin familia') AS TipoProducto, ISNULL(SUM(FD.TotalDetalle),0) AS Total
      FROM Facturas F
      INNER JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      INNER JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
     WHERE F.idEmpresa = @idEmpresa AND ISNULL(F.Estatus,'A') = 'A' AND YEAR(F.Fecha) = @Anno AND (ISNULL(@Mes,0) = 0 OR MONTH(F.Fecha) = @Mes)
     GROUP BY ISNULL(TP.TipoProducto, 'Sin familia')
     ORDER BY ISNULL(TP.TipoProducto, 'Sin familia')
END
GO

CREATE PROCEDURE dbo.SPGraficasComprasFamilia
    @Anno int = NULL,
    @Mes int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Purchases per product family in a month (0 = the whole year).
    SELECT ISNULL(TP.TipoProducto, 'Sin familia') AS TipoProducto, ISNULL(SUM(CD.ImporteCompra),0) AS Total
      FROM Compras CM
      INNER JOIN ComprasDetalle CD ON CD.idCompra = CM.idCompra
      INNER JOIN Productos P ON P.idProducto = CD.idProducto
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
     WHERE CM.idEmpresa = @idEmpresa AND ISNULL(CM.Estatus,'A') = 'A' AND YEAR(CM.Fecha) = @Anno AND (ISNULL(@Mes,0) = 0 OR MONTH(CM.Fecha) = @Mes)
     GROUP BY ISNULL(TP.TipoProducto, 'Sin familia')
     ORDER BY ISNULL(TP.TipoProducto, 'Sin familia')
END
GO

CREATE PROCEDURE dbo.SPGraficasComprasMensuales
    @Anno int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Purchases per month of a year.
    SELECT MONTH(CM.Fecha) AS Mes, ISNULL(SUM(CM.Total),0) AS Total
      FROM Compras CM
     WHERE CM.idEmpresa = @idEmpresa AND ISNULL(CM.Estatus,'A') = 'A' AND YEAR(CM.Fecha) = @Anno
     GROUP BY MONTH(CM.Fecha)
     ORDER BY MONTH(CM.Fecha)
END
GO

CREATE PROCEDURE dbo.SPGraficasCobrosMensuales
    @Anno int = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Payments received per month of a year.
    SELECT MONTH(CB.Fecha) AS Mes, ISNULL(SUM(CB.Cantidad),0) AS TotalCobros
      FROM Cobros CB
      INNER JOIN Facturas F ON F.idFactura = CB.idFactura
     WHERE F.idEmpresa = @idEmpresa AND YEAR(CB.Fecha) = @Anno
     GROUP BY MONTH(CB.Fecha)
     ORDER BY MONTH(CB.Fecha)
END
GO

CREATE PROCEDURE dbo.SPGraficasCobrosVSPagos
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Collected and paid in the period, and what is still to collect and to pay on the documents of the period.
    DECLARE @Cobros decimal(18,6)
    DECLARE @PorCobrar decimal(18,6)
    DECLARE @Pagos decimal(18,6)
    DECLARE @PorPagar decimal(18,6)
    SELECT @Cobros = SUM(CB.Cantidad) FROM Cobros CB INNER JOIN Facturas F ON F.idFactura = CB.idFactura
     WHERE F.idEmpresa = @idEmpresa AND CB.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
    SELECT @PorCobrar = SUM(F.Total - dbo.fnFacturaTotalCobrado(F.idFactura)) FROM Facturas F
     WHERE F.idEmpresa = @idEmpresa AND ISNULL(F.Estatus,'A') = 'A' AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
    SELECT @Pagos = SUM(PG.cantidad) FROM Pagos PG INNER JOIN Compras CM ON CM.idCompra = PG.idCompra
     WHERE CM.idEmpresa = @idEmpresa AND PG.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
    SELECT @PorPagar = SUM(CM.Total - dbo.fnComprasTotalPagado(CM.idCompra)) FROM Compras CM
     WHERE CM.idEmpresa = @idEmpresa AND ISNULL(CM.Estatus,'A') = 'A' AND CM.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
    SELECT ISNULL(@Cobros,0) AS CobrosRealizados, ISNULL(@PorCobrar,0) AS CuentasPorCobrar, ISNULL(@Pagos,0) AS PagosRealizados, ISNULL(@PorPagar,0) AS CuentasPorPagar
END
GO

CREATE PROCEDURE dbo.SPVehicularHologramas
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Holograms sold (verifications) between the two dates.
    SELECT F.Fecha AS Fecha,
           P.Producto AS Producto,
           FD.Placas AS Placas,
           CONVERT(bigint, FD.FolioHolograma) AS FolioHolograma,
           P.Producto AS Resultado,
           E.Nombre AS EmisorNombre,
           E.Alias AS Alias,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM FacturasDetalle FD
      INNER JOIN Facturas F ON F.idFactura = FD.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND ISNULL(FD.FolioHolograma,0) <> 0
     ORDER BY FD.FolioHolograma
END
GO

CREATE PROCEDURE dbo.SPVehicularCorteCaja
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Verifications charged between the two dates, for the cash cut.
    SELECT F.Fecha AS Fecha,
           CONVERT(bigint, FD.FolioHolograma) AS FolioHolograma,
           FD.Placas AS Placas,
           P.Producto AS Resultado,
           P.Producto AS Producto,
           ISNULL(FP.FormaPago, F.idFormaPago) AS FormaPago,
           FD.TotalDetalle AS Importe,
           F.Folio AS Nota,
           CASE WHEN ISNULL(F.facturado,0) = 1 THEN (SELECT ISNULL(F2.Serie,'') + CONVERT(varchar(20), F2.Folio) FROM Facturas F2 WHERE F2.idFactura = F.idNotaVenta AND F2.idFactura <> F.idFactura) ELSE '' END AS Factura,
           E.Nombre AS EmisorNombre,
           E.Alias AS Alias,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM FacturasDetalle FD
      INNER JOIN Facturas F ON F.idFactura = FD.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND ISNULL(FD.FolioHolograma,0) <> 0
     ORDER BY F.Fecha
END
GO

CREATE PROCEDURE dbo.SPVehicularResumenHologramas
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Holograms sold per kind between the two dates.
    SELECT COUNT(*) AS Total, P.Producto, P.Producto AS Resultado, E.Nombre AS EmisorNombre, E.Alias,
           CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM FacturasDetalle FD
      INNER JOIN Facturas F ON F.idFactura = FD.idFactura
      INNER JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE F.idEmpresa = @idEmpresa AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND ISNULL(F.Estatus,'A') = 'A' AND ISNULL(FD.FolioHolograma,0) <> 0
     GROUP BY P.Producto, E.Nombre, E.Alias
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPVehicularHologramasDanados
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Holograms recorded as damaged between the two dates.
    SELECT HD.idHologramaDanado AS idHologramaDanado,
           HD.idHolograma AS idHolograma,
           P.Producto AS Producto,
           H.FechaEntrada AS FechaEntrada,
           CONVERT(bigint, HD.FolioDanado) AS FolioDanado,
           HD.Observaciones AS Observaciones,
           E.Nombre AS EmisorNombre,
           E.Alias AS Alias,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM HologramasDanados HD
      INNER JOIN Hologramas H ON H.idHolograma = HD.idHolograma
      LEFT JOIN Productos P ON P.idProducto = H.idProducto
      LEFT JOIN Empresa E ON E.idEmpresa = H.idEmpresa
     WHERE H.idEmpresa = @idEmpresa
       AND HD.FechaCaptura BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
     ORDER BY HD.FolioDanado
END
GO

CREATE PROCEDURE dbo.SPVehicularConsolidado
    @Fecha varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- For each kind of hologram: verifications of the month and of the day of @Fecha, stock, and amounts per form of payment.
    SELECT (SELECT COUNT(*) FROM FacturasDetalle FD2 INNER JOIN Facturas F2 ON F2.idFactura = FD2.idFactura
             WHERE FD2.idProducto = P.idProducto AND F2.idEmpresa = @idEmpresa AND ISNULL(F2.Estatus,'A') = 'A' AND ISNULL(FD2.FolioHolograma,0) <> 0
               AND YEAR(F2.Fecha) = YEAR(CONVERT(datetime, @Fecha)) AND MONTH(F2.Fecha) = MONTH(CONVERT(datetime, @Fecha))) AS TotalMes,
           COUNT(*) AS TotalDia, P.Producto, ISNULL(P.Existencia,0) AS Existencia, SUM(FD.TotalDetalle) AS Importe, ISNULL(FP.FormaPago, F.idFormaPago) AS FormaPago,
           E.Nombre AS EmisorNombre, E.Alias, CONVERT(datetime, @Fecha) AS Fecha
      FROM FacturasDetalle FD
      INNER JOIN Facturas F ON F.idFactura = FD.idFactura
      INNER JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
     WHERE F.idEmpresa = @idEmpresa AND ISNULL(F.Estatus,'A') = 'A' AND ISNULL(FD.FolioHolograma,0) <> 0
       AND F.Fecha BETWEEN @Fecha AND @Fecha + ' 23:59:59'
     GROUP BY P.idProducto, P.Producto, P.Existencia, FP.FormaPago, F.idFormaPago, E.Nombre, E.Alias
     ORDER BY P.Producto
END
GO

CREATE PROCEDURE dbo.SPVehicularCartaReporteMensual
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- The company's data for the monthly report letter.
    SELECT E.Nombre AS Nombre,
           E.Alias AS Alias,
           E.RFC AS RFC,
           E.Calle AS Calle,
           E.NumeroExterior AS NumeroExterior,
           E.NumeroInterior AS NumeroInterior,
           E.Colonia AS Colonia,
           E.Localidad AS Localidad,
           E.Referencia AS Referencia,
           E.Municipio AS Municipio,
           E.Estado AS Estado,
           E.Pais AS Pais,
           E.CodigoPostal AS CodigoPostal,
           E.RepresentanteLegal AS RepresentanteLegal,
           E.Telefonos AS Telefonos,
           E.eMail AS email,
           E.LogoTipo AS Logotipo,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           MONTH(CONVERT(datetime, @FechaInicial)) AS Mes,
           YEAR(CONVERT(datetime, @FechaInicial)) AS Anno
      FROM Empresa E
     WHERE E.idEmpresa = @idEmpresa
END
GO

CREATE PROCEDURE dbo.SPBitacoraCliente
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idUsuario int = NULL,
    @idCanal int = NULL,
    @idGiro int = NULL
AS
BEGIN
    -- Notes recorded on clients between the two dates.
    SELECT CO.idClienteObservaciones AS idClienteObservaciones,
           CO.idCliente AS idCliente,
           C.Nombre AS Nombre,
           CO.Observaciones AS Observaciones,
           CO.Fecha AS Fecha,
           CO.idUsuario AS idUsuario,
           U.NombreCompleto AS NombreCompleto,
           E.Nombre AS EmisorNombre,
           GC.GiroComercial AS GiroComercial,
           CN.Canal AS Canal,
           CAT.Categoria AS Categoria,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM ClienteObservaciones CO
      INNER JOIN Cliente C ON C.idCliente = CO.idCliente
      LEFT JOIN Usuarios U ON U.idUsuario = CO.idUsuario
      LEFT JOIN Empresa E ON E.idEmpresa = C.idEmpresa
      LEFT JOIN GiroComercial GC ON GC.idGiroComercial = C.idGiroComercial
      LEFT JOIN Canal CN ON CN.idCanal = C.idCanal
      LEFT JOIN CategoriaClienteObservaciones CAT ON CAT.idCategoriaClienteObservaciones = CO.idCategoriaClienteObservaciones
     WHERE CO.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@idUsuario,0) = 0 OR CO.idUsuario = @idUsuario)
       AND (ISNULL(@idCanal,0) = 0 OR C.idCanal = @idCanal)
       AND (ISNULL(@idGiro,0) = 0 OR C.idGiroComercial = @idGiro)
     ORDER BY CO.Fecha
END
GO

CREATE PROCEDURE dbo.SPBitacoraComisionista
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idUsuario int = NULL
AS
BEGIN
    -- Notes recorded on sales agents between the two dates.
    SELECT CO.idComisionistaObservaciones AS idComisionistaObservaciones,
           CO.idComisionista AS idComisionista,
           V.Nombre AS Nombre,
           CO.Observaciones AS Observaciones,
           CO.Fecha AS fecha,
           CO.idUsuario AS idUsuario,
           U.NombreCompleto AS NombreCompleto,
           E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS fechaFinal
      FROM ComisionistaObservaciones CO
      INNER JOIN Comisionista V ON V.idComisionista = CO.idComisionista
      LEFT JOIN Usuarios U ON U.idUsuario = CO.idUsuario
      LEFT JOIN Empresa E ON E.idEmpresa = V.idEmpresa
     WHERE CO.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND (ISNULL(@idUsuario,0) = 0 OR CO.idUsuario = @idUsuario)
     ORDER BY CO.Fecha
END
GO

CREATE PROCEDURE dbo.SPGYMProximosVencer
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Members whose next payment falls between the two dates.
    SELECT C.idCliente, C.Nombre AS ClienteNombre, C.Telefonos, C.email, C.FechaProximoPago, E.Nombre AS EmisorNombre,
           CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal
      FROM Cliente C
      LEFT JOIN Empresa E ON E.idEmpresa = C.idEmpresa
     WHERE C.idEmpresa = @idEmpresa AND ISNULL(C.Estatus,'A') = 'A' AND C.FechaProximoPago BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
     ORDER BY C.FechaProximoPago
END
GO

CREATE PROCEDURE dbo.SPModificarCompra
    @idCompra int = NULL,
    @idTipoDocumento int = NULL,
    @idProveedor int = NULL,
    @FolioCompra varchar(250) = NULL,
    @FormaPago varchar(250) = NULL,
    @MetodoPago varchar(250) = NULL,
    @Folio varchar(50) = NULL,
    @Observaciones varchar(250) = NULL,
    @idUsuario int = NULL,
    @idMoneda int = NULL,
    @idTipoGasto int = NULL,
    @idCondicionesPago int = NULL,
    @FechaVencimientoCredito varchar(20) = NULL
AS
BEGIN
    UPDATE Compras
       SET idTipoDocumento = @idTipoDocumento, idProveedor = @idProveedor, FolioCompra = @FolioCompra, FormaPago = @FormaPago, MetodoPago = @MetodoPago,
           folio = @Folio, Observaciones = @Observaciones, idUsuario = @idUsuario, idMoneda = @idMoneda, idTipoGasto = @idTipoGasto,
           idCondicionesPago = @idCondicionesPago, FechaVencimientoCredito = @FechaVencimientoCredito
     WHERE idCompra = @idCompra
END
GO

CREATE PROCEDURE dbo.SPUpdateAduanaDetalle
    @idFacturaAduanaDetalle int = NULL,
    @Trafico varchar(250) = NULL,
    @Pedimento varchar(250) = NULL,
    @FechaPedimento varchar(20) = NULL,
    @EmbarcadoPor varchar(250) = NULL,
    @Bultos varchar(250) = NULL,
    @Peso decimal(18,6) = NULL,
    @Mercancia varchar(250) = NULL,
    @Proveedor varchar(250) = NULL,
    @Factura varchar(250) = NULL,
    @TipoOperacion varchar(250) = NULL,
    @ImporteTotal decimal(18,6) = NULL,
    @ConceptoUno varchar(250) = NULL,
    @ConceptoDos varchar(250) = NULL,
    @ConceptoTres varchar(250) = NULL,
    @ConceptoCuatro varchar(250) = NULL,
    @ImporteUno decimal(18,6) = NULL,
    @ImporteDos decimal(18,6) = NULL,
    @ImporteTres decimal(18,6) = NULL,
    @ImporteCuatro decimal(18,6) = NULL,
    @Remesa decimal(18,6) = NULL
AS
BEGIN
    UPDATE FacturasAduanaDetalle
       SET Trafico = @Trafico, Pedimento = @Pedimento, FechaPedimento = @FechaPedimento, EmbarcadoPor = @EmbarcadoPor, Bultos = @Bultos, Peso = @Peso,
           Mercancia = @Mercancia, Proveedor = @Proveedor, Factura = @Factura, TipoOperacion = @TipoOperacion, ImporteTotal = @ImporteTotal,
           ConceptoUno = @ConceptoUno, ConceptoDos = @ConceptoDos, ConceptoTres = @ConceptoTres, ConceptoCuatro = @ConceptoCuatro,
           ImporteUno = @ImporteUno, ImporteDos = @ImporteDos, ImporteTres = @ImporteTres, ImporteCuatro = @ImporteCuatro, Remesa = @Remesa
     WHERE idFacturaAduanaDetalle = @idFacturaAduanaDetalle
END
GO

-- ===================================================================================
-- Procedures of the typed DataTables that the missing print forms use (frmImprimirRetenciones,
-- frmImprimirFactura33ComercioExterior, the notary invoice, frmImprimirChecador,
-- frmImprimirReporteFacturasPorPagar, ...): same names, parameters by what they print.
-- ===================================================================================

CREATE PROCEDURE dbo.SPImprimeRetencion
    @idCFDIRetencion int = NULL
AS
BEGIN
    -- One withholding certificate with its taxes, for printing (frmImprimirRetenciones).
    SELECT R.FolioInterno AS FolioInterno,
           R.SelloDigital AS SelloDigital,
           R.NumeroCertificado AS NumeroCertificado,
           R.Certificado AS Certificado,
           CONVERT(varchar(30), R.FechaExpedicion) AS FechaExpedicion,
           R.ClaveRetencion AS ClaveRetencion,
           CR.DescripcionRetencion AS DescClaveRetencion,
           R.DescripcionRetencion AS DescripcionRetencion,
           ISNULL(R.NombreEmisor, E.Nombre) AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           R.RFCEmisor AS RFCEmisor,
           E.RegimenFiscal AS RegimenFiscal,
           R.CURPEmisor AS CURPEmisor,
           R.NacionalidadReceptor AS NacionalidadReceptor,
           R.RFCReceptor AS RFCReceptor,
           R.NombreReceptor AS NombreReceptor,
           R.CURPReceptor AS CURPReceptor,
           R.NumeroRegistroFiscalExtranjero AS NumeroRegistroFiscalExtranjero,
           R.MesInicial AS MesInicial,
           R.MesFinal AS MesFinal,
           R.Ejercicio AS Ejercicio,
           R.MontoTotalOperacion AS MontoTotalOperacion,
           R.MontoTotalGravado AS MontoTotalGravado,
           R.MontoTotalExento AS MontoTotalExento,
           R.MontoTotalRetenido AS MontoTotalRetenido,
           R.UUID AS UUID,
           R.SelloSat AS SelloSAT,
           R.noCertificadoSAT AS noCertificadoSAT,
           R.FechaTimbrado AS FechaTimbrado,
           R.CadenaOriginalTFD AS CadenaOriginalTFD,
           RD.BaseImpuesto AS BaseImpuesto,
           RD.idImpuesto AS idImpuesto,
           RD.ImpuestoDescripcion AS ImpuestoDescripcion,
           RD.montoRetenido AS montoRetenido,
           RD.TipoPagoRetDescripcion AS TipoPagoRetDescripcion,
           R.Codigobarras AS CodigoBarras,
           R.Observaciones AS Observaciones
      FROM RET_CFDIRetencion R
      LEFT JOIN RET_CFDiRetencionDetalle RD ON RD.idCFDiRetencion = R.idCFDIRetencion
      LEFT JOIN Empresa E ON E.idEmpresa = R.idEmpresa
      LEFT JOIN RET_CatalogoRetencion CR ON CONVERT(int, CR.ClaveRetencion) = R.ClaveRetencion
     WHERE R.idCFDIRetencion = @idCFDIRetencion
     ORDER BY RD.idCFDiRetencionDetalle
END
GO

CREATE PROCEDURE dbo.SPImprimeRetencionDividendos
    @idCFDIRetencion int = NULL
AS
BEGIN
    -- The dividends complement of a withholding certificate.
    SELECT RC.idComplementoDividendos AS idRetComplemento,
           RC.idCFDIRetencion AS idCFDIRetencion,
           RC.CveTipDivOUtil AS CveTipDivOUtil,
           RC.MontISRAcredRetMexico AS MontISRAcredRetMexico,
           RC.MontISRAcredRetExtranjero AS MontISRAcredRetExtranjero,
           RC.MontRetExtDivExt AS MontRetExtDivExt,
           RC.TipoSocDistrDiv AS TipoSocDistrDiv,
           RC.MontISRAcredNal AS MontISRAcredNal,
           RC.MontDivAcumNal AS MontDivAcumNal,
           RC.MontDivAcumExt AS MontDivAcumExt,
           RC.ProporcionRem AS ProporcionRem
      FROM RET_ComplementoDividendos RC
     WHERE RC.idCFDIRetencion = @idCFDIRetencion
END
GO

CREATE PROCEDURE dbo.SPFacturaComplementoComercioExterior
    @idFactura int = NULL
AS
BEGIN
    -- The foreign trade complement of an invoice.
    SELECT CE.idComplementoComercioExterior AS idComplementoComercioExterior,
           CE.idFactura AS idFactura,
           CE.MotivoTraslado AS MotivoTraslado,
           CE.ClaveDePedimento AS ClaveDePedimento,
           CE.CertificadoOrigen AS CertificadoOrigen,
           CE.NumCertificadoOrigen AS NumCertificadoOrigen,
           CE.NumeroExportadorConfiable AS NumeroExportadorConfiable,
           CE.Incoterm AS Incoterm,
           CE.Subdivision AS Subdivision,
           CE.Observaciones AS Observaciones,
           CE.TipoCambioUSD AS TipoCambioUSD,
           CE.TotalUSD AS TotalUSD,
           CE.NumRegIdTribReceptor AS NumRegIdTribReceptor,
           CE.CalleReceptor AS CalleReceptor,
           CE.EstadoReceptor AS EstadoReceptor,
           CE.PaisReceptor AS PaisReceptor,
           CE.CodigoPostalReceptor AS CodigoPostalReceptor
      FROM FacturasComplementoComercioExterior CE
     WHERE CE.idFactura = @idFactura
END
GO

CREATE PROCEDURE dbo.SPFacturaComplementoComercioExteriorDestinatario
    @idFactura int = NULL
AS
BEGIN
    -- Lines of the foreign trade complement of an invoice.
    SELECT X.idComplementoComercioExteriorDestinatario AS idComplementoComercioExteriorDestinatario,
           X.idComplementoComercioExterior AS idComplementoComercioExterior,
           X.NumRegIdTribDestinatario AS NumRegIdTribDestinatario,
           X.NombreDestintario AS NombreDestintario,
           X.CalleDestinatario AS CalleDestinatario,
           X.EstadoDestinatario AS EstadoDestinatario,
           X.PaisDestinatario AS PaisDestinatario,
           X.CodigoPostalDestinatario AS CodigoPostalDestinatario
      FROM FacturasComplementoComercioExteriorDestinatario X
      INNER JOIN FacturasComplementoComercioExterior CE ON CE.idComplementoComercioExterior = X.idComplementoComercioExterior
     WHERE CE.idFactura = @idFactura
     ORDER BY X.idComplementoComercioExteriorDestinatario
END
GO

CREATE PROCEDURE dbo.SPFacturaComplementoComercioExteriorMercancias
    @idFactura int = NULL
AS
BEGIN
    -- Lines of the foreign trade complement of an invoice.
    SELECT X.idComplementoComercioExteriorMercancias AS idComplementoComercioExteriorMercancias,
           X.idComplementoComercioExterior AS idComplementoComercioExterior,
           X.NoIdentificacion AS NoIdentificacion,
           X.FraccionArancelaria AS FraccionArancelaria,
           X.CantidadAduana AS CantidadAduana,
           X.UnidadAduana AS UnidadAduana,
           X.ValorUnitarioAduana AS ValorUnitarioAduana,
           X.ValorDolares AS ValorDolares
      FROM FacturasComplementoComercioExteriorMercancias X
      INNER JOIN FacturasComplementoComercioExterior CE ON CE.idComplementoComercioExterior = X.idComplementoComercioExterior
     WHERE CE.idFactura = @idFactura
     ORDER BY X.idComplementoComercioExteriorMercancias
END
GO

CREATE PROCEDURE dbo.SPFacturaComplementoComercioExteriorPropietario
    @idFactura int = NULL
AS
BEGIN
    -- Lines of the foreign trade complement of an invoice.
    SELECT X.idComplementoComercioExteriorPropietario AS idComplementoComercioExteriorPropietario,
           X.idComplementoComercioExterior AS idComplementoComercioExterior,
           X.NumRegIdTribPropietario AS NumRegIdTribPropietario,
           X.ResidenciaFiscalPropietario AS ResidenciaFiscalPropietario
      FROM FacturasComplementoComercioExteriorPropietario X
      INNER JOIN FacturasComplementoComercioExterior CE ON CE.idComplementoComercioExterior = X.idComplementoComercioExterior
     WHERE CE.idFactura = @idFactura
     ORDER BY X.idComplementoComercioExteriorPropietario
END
GO

CREATE PROCEDURE dbo.SPFacturaNotaria
    @idFactura int = NULL
AS
BEGIN
    -- One notary's invoice with its lines, for printing.
    SELECT F.Serie AS Serie,
           F.Folio AS Folio,
           F.Fecha AS Fecha,
           F.SerieCertificado AS SerieCertificado,
           F.CadenaOriginal AS CadenaOriginal,
           F.CadenaOriginalTFD AS CadenaOriginalTFD,
           F.SelloDigital AS SelloDigital,
           F.PorcentajeDescuento AS PorcentajeDescuento,
           F.SubTotalAntesDescuento AS SubTotalAntesDescuento,
           F.ImporteDescuento AS ImporteDescuento,
           F.SubTotalConDescuento AS SubTotalConDescuento,
           F.ImporteIVA AS ImporteIVA,
           F.Total AS Total,
           F.DatosEnvio AS DatosEnvio,
           FD.Cantidad AS Cantidad,
           FD.PrecioFinal AS PrecioFinal,
           FD.PrecioInicial AS PrecioInicial,
           FD.SubTotalSinDescuentoDetalle AS Importe,
           FD.PorcentajeDescuento AS DetallePorcentajeDescuento,
           FD.ImporteIVA AS DetalleImporteIVA,
           FD.IEPS AS IEPSDetalle,
           FD.SubTotalSinDescuentoDetalle AS SubTotalSinDescuentoDetalle,
           FD.SubTotalConDescuentoDetalle AS SubTotalConDescuentoDetalle,
           FD.TotalDetalle AS TotalDetalle,
           C.Nombre AS ClienteNombre,
           ISNULL(C.Calle,'') + ' ' + ISNULL(C.NumeroExterior,'') + ' ' + ISNULL(C.NumeroInterior,'') + ', ' + ISNULL(C.Colonia,'') + ', ' + ISNULL(C.Municipio,'') + ', ' + ISNULL(C.Estado,'') + ', C.P. ' + ISNULL(C.CodigoPostal,'') AS DireccionCliente,
           E.Nombre AS EmisorNombre,
           ISNULL(E.Calle,'') + ' ' + ISNULL(E.NumeroExterior,'') + ' ' + ISNULL(E.NumeroInterior,'') + ', ' + ISNULL(E.Colonia,'') + ', ' + ISNULL(E.Municipio,'') + ', ' + ISNULL(E.Estado,'') + ', C.P. ' + ISNULL(E.CodigoPostal,'') AS DireccionEmisor,
           E.Telefonos AS EmisorTelefonos,
           E.eMail AS Emisoremail,
           E.PaginaWeb AS EmisorPaginaWeb,
           ISNULL(FD.DescripcionProducto, P.Producto) AS Producto,
           FD.Observaciones AS ObservacionesProducto,
           UM.UnidadMedida AS UnidadMedida,
           E.LogoTipo AS Logotipo,
           F.idTipoDocumento AS idTipoDocumento,
           TD.TipoDocumento AS TipoDocumento,
           F.TotalLetras AS TotalLetras,
           ISNULL(EX.Calle,'') + ' ' + ISNULL(EX.NumeroExterior,'') + ' ' + ISNULL(EX.NumeroInterior,'') + ', ' + ISNULL(EX.Colonia,'') + ', ' + ISNULL(EX.Municipio,'') + ', ' + ISNULL(EX.Estado,'') + ', C.P. ' + ISNULL(EX.CodigoPostal,'') AS ExpedicionDireccion,
           E.Leyenda AS Leyenda,
           F.ImporteRetIVA AS RetencionIVA,
           F.ImporteISR AS RetencionISR,
           F.ImporteIEPS AS ImporteIEPS,
           F.ImporteIMCD AS ImporteIMCD,
           F.ImporteISSH AS ImporteISSH,
           ISNULL(FD.IdentificadorProducto, P.Identificador) AS Identificador,
           P.Modelo AS Modelo,
           C.Municipio AS Municipio,
           C.Localidad AS Localidad,
           C.Estado AS Estado,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           F.FechaSAT AS FechaSAT,
           F.UUID AS UUID,
           F.SelloSat AS SelloSAT,
           F.noCertificadoSAT AS noCertificadoSAT,
           F.FechaTimbrado AS FechaTimbrado,
           F.Codigobarras AS CodigoBarras,
           dbo.fnIvaVigente(F.idEmpresa) AS IvaVigente,
           EI.RetencionIVA AS RetencionIvaVigente,
           EI.RetencionISR AS RetencionISRVigente,
           F.TipoCambio AS TipoCambio,
           F.NumCtaPago AS NumCtaPago,
           E.RegimenFiscal AS RegimenFiscal,
           ISNULL(EX.CodigoPostal, E.CodigoPostal) AS LugarExpedicion,
           F.Estatus AS Estatus,
           CONVERT(int, dbo.fnIvaVigente(F.idEmpresa)) AS Iva,
           CP.CondicionesPago AS CondicionesPago,
           P.PorcientoIEPS AS IEPSProducto,
           E.Alias AS Alias,
           EI.RetencionIVA AS PorcientoRetIva,
           EI.RetencionISR AS PorcientoRetISR,
           FD.PorcientoRetIVA AS PorcientoRetIvaDetalle,
           FD.PorcientoISR AS PorcientoRetISRDetalle,
           U.NombreCompleto AS NombreUsuario,
           E.MensajeFactura AS MensajeFactura,
           CAST(NULL AS varchar(250)) AS CURPNotario,
           CAST(NULL AS int) AS NumNotaria,
           CAST(NULL AS varchar(250)) AS EntidadFederativaNotario,
           CAST(NULL AS varchar(250)) AS AdscripcionNotario,
           F.NotariaEscritura AS NotariaEscritura,
           E.Banco AS Banco,
           E.CuentaBanco AS CuentaBanco,
           E.CLABEBanco AS CLABEBanco,
           CC.TieneComplemento AS TieneComplemento,
           CAST(NULL AS int) AS TieneProvision,
           F.UsoCFDi AS UsoCFDi,
           M.Abreviatura AS Moneda,
           P.ClaveProdServ AS ClaveProdServ,
           CAST(NULL AS decimal(18,6)) AS PorcientoRetIva1,
           CAST(NULL AS decimal(18,6)) AS PorcientoRetISR1,
           CAST(NULL AS decimal(18,6)) AS PorcientoRetIvaDetalle1,
           CAST(NULL AS decimal(18,6)) AS PorcientoRetISRDetalle1,
           CONVERT(varchar(20), FD.PorcientoIVA) AS PorcientoIVADetalle,
           FD.PorcientoIEPS AS PorcientoIEPSDetalle,
           FD.RetIVA AS RetIvaDetalle,
           FD.ISR AS ISRDetalle
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN FacturasDetalle FD ON FD.idFactura = F.idFactura
      LEFT JOIN Productos P ON P.idProducto = FD.idProducto
      LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida
      LEFT JOIN TipoProducto TP ON TP.idTipoProducto = P.idTipoProducto
      LEFT JOIN TipoProductoDetalle TPD ON TPD.idTipoProductoDetalle = P.idTipoProductoDetalle
      LEFT JOIN Almacenes A ON A.idAlmacen = P.idAlmacen
      LEFT JOIN EmpresaExpedicion EX ON EX.idEmpresa = F.idEmpresa
      LEFT JOIN EmpresaImpuestos EI ON EI.idEmpresa = F.idEmpresa
      LEFT JOIN CONTA_Configuracion CC ON CC.idEmpresa = F.idEmpresa
      LEFT JOIN ProductosDetalle PL ON PL.idProductoDetalle = FD.idProductoLotes
     WHERE F.idFactura = @idFactura
     ORDER BY FD.idFacturaDetalle
END
GO

CREATE PROCEDURE dbo.SPFacturasNotaria_DatosOperacion
    @idFactura int = NULL
AS
BEGIN
    -- Notary complement data of an invoice.
    SELECT X.idDatosOperacion AS idDatosOperacion,
           X.idFactura AS idFactura,
           X.NumInstrumentoNotarial AS NumInstrumentoNotarial,
           X.FechaInstNotarial AS FechaInstNotarial,
           X.MontoOperacion AS MontoOperacion,
           X.SubTotal AS SubTotal,
           X.IVA AS IVA
      FROM FacturasNotaria_DatosOperacion X
     WHERE X.idFactura = @idFactura
     ORDER BY X.idDatosOperacion
END
GO

CREATE PROCEDURE dbo.SPFacturasNotaria_DatosAdquiriente
    @idFactura int = NULL
AS
BEGIN
    -- Notary complement data of an invoice.
    SELECT X.idDatosAdquiriente AS idDatosAdquiriente,
           X.idFactura AS idFactura,
           X.Nombre AS NombreAdquiriente,
           X.ApellidoPaterno AS ApellidoPaternoAdquiriente,
           X.ApellidoMaterno AS ApellidoMaternoAdquiriente,
           X.RFC AS RFCAdquiriente,
           X.CURP AS CURPAdquiriente,
           X.Porcentaje AS PorcentajeAdquiriente
      FROM FacturasNotaria_DatosAdquiriente X
     WHERE X.idFactura = @idFactura
     ORDER BY X.idDatosAdquiriente
END
GO

CREATE PROCEDURE dbo.SPFacturasNotaria_DatosEnajenante
    @idFactura int = NULL
AS
BEGIN
    -- Notary complement data of an invoice.
    SELECT X.idDatosEnajenante AS idDatosEnajenante,
           X.idFactura AS idFactura,
           X.Nombre AS NombreEnajenante,
           X.ApellidoPaterno AS ApellidoPaternoEnajenante,
           X.ApellidoMaterno AS ApellidoMaternoEnajenante,
           X.RFC AS RFCEnajenante,
           X.CURP AS CURPEnajenante,
           X.Porcentaje AS PorcentajeEnajenante
      FROM FacturasNotaria_DatosEnajenante X
     WHERE X.idFactura = @idFactura
     ORDER BY X.idDatosEnajenante
END
GO

CREATE PROCEDURE dbo.SPFacturasNotaria_DatosProvision
    @idFactura int = NULL
AS
BEGIN
    -- Notary complement data of an invoice.
    SELECT X.idDatosProvision AS idDatosProvision,
           X.idFactura AS idFactura,
           X.Derecho_Reg_Pub_Propiedad AS Derecho_Reg_Pub_Propiedad,
           X.Avaluos_Gastos AS Avaluos_Gastos,
           X.Impuesto_Traslado_Dominio AS Impuesto_Traslado_Dominio,
           X.ISR AS ISR,
           X.IVA AS IVA,
           X.Total AS Total
      FROM FacturasNotaria_DatosProvision X
     WHERE X.idFactura = @idFactura
     ORDER BY X.idDatosProvision
END
GO

CREATE PROCEDURE dbo.SPFacturasNotaria_DescInmueble
    @idFactura int = NULL
AS
BEGIN
    -- Notary complement data of an invoice.
    SELECT X.idDescripcionInmueble AS idDescripcionInmueble,
           X.idFactura AS idFactura,
           X.ClaveInmueble AS ClaveInmueble,
           X.Calle AS Calle,
           X.NoExterior AS NoExterior,
           X.NoInterior AS NoInterior,
           X.Colonia AS Colonia,
           X.Localidad AS Localidad,
           X.Referencia AS Referencia,
           X.Municipio AS Municipio,
           X.Estado AS Estado,
           X.Pais AS Pais,
           X.CodigoPostal AS CodigoPostal,
           TI.TipoInmueble AS TipoInmueble
      FROM FacturasNotaria_DescInmueble X
      LEFT JOIN NOTARIA_TipoInmueble TI ON TI.idTipoInmueble = X.idTipoInmueble
     WHERE X.idFactura = @idFactura
     ORDER BY X.idDescripcionInmueble
END
GO

CREATE PROCEDURE dbo.SPChecador
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idUsuario int = NULL
AS
BEGIN
    -- Attendance per user and day: the four clock-ins (EO office in, SC out to lunch, EC back from lunch, SO office out)
    -- and the minutes worked in the morning and in the afternoon.
    SELECT U.NombreCompleto AS nombre, CONVERT(varchar(10), CH.Fecha, 103) AS Fecha,
           CONVERT(varchar(5), MIN(CASE WHEN CH.tipooperacion = 'EO' THEN CH.Fecha END), 108) AS [Entrada Oficina],
           CONVERT(varchar(5), MIN(CASE WHEN CH.tipooperacion = 'SC' THEN CH.Fecha END), 108) AS [Salida Comida],
           CONVERT(varchar(10), DATEDIFF(minute, MIN(CASE WHEN CH.tipooperacion = 'EO' THEN CH.Fecha END), MIN(CASE WHEN CH.tipooperacion = 'SC' THEN CH.Fecha END))) AS TiempoManana,
           CONVERT(varchar(5), MIN(CASE WHEN CH.tipooperacion = 'EC' THEN CH.Fecha END), 108) AS [Entrada Comida],
           CONVERT(varchar(5), MIN(CASE WHEN CH.tipooperacion = 'SO' THEN CH.Fecha END), 108) AS [Salida Oficina],
           CONVERT(varchar(10), DATEDIFF(minute, MIN(CASE WHEN CH.tipooperacion = 'EC' THEN CH.Fecha END), MIN(CASE WHEN CH.tipooperacion = 'SO' THEN CH.Fecha END))) AS TiempoTarde
      FROM checador CH
      INNER JOIN Usuarios U ON U.idUsuario = CH.idUsuario
     WHERE CH.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59' AND (ISNULL(@idUsuario,0) = 0 OR CH.idUsuario = @idUsuario)
     GROUP BY U.NombreCompleto, CH.idUsuario, CONVERT(varchar(10), CH.Fecha, 103)
     ORDER BY U.NombreCompleto, MIN(CH.Fecha)
END
GO

CREATE PROCEDURE dbo.SPFacturasPorPagar
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idProveedor int = NULL
AS
BEGIN
    -- Purchases of the period with a balance to pay (frmImprimirReporteFacturasPorPagar).
    SELECT CM.idCompra AS idCompra,
           CM.Fecha AS Fecha,
           PR.Nombre AS Nombre,
           PR.RFC AS RFC,
           TD.TipoDocumento AS TipoDocumento,
           CM.folio AS Folio,
           dbo.fnComprasTotalPagado(CM.idCompra) AS Pagado,
           CM.Total - dbo.fnComprasTotalPagado(CM.idCompra) AS Saldo,
           CM.Total AS Total,
           CM.MetodoPago AS MetodoPago,
           CM.FormaPago AS FormaPago,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo,
           DATEDIFF(day, CM.Fecha, GETDATE()) AS Dias,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           CM.idUsuario AS idUsuario,
           U.NombreCompleto AS NombreCompleto,
           CONVERT(varchar(20), CM.idObra) AS ControlObra,
           O.Descripcion AS Obra
      FROM Compras CM
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = CM.idTipoDocumento
      LEFT JOIN Proveedor PR ON PR.idProveedor = CM.idProveedor
      LEFT JOIN Empresa E ON E.idEmpresa = CM.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = CM.idUsuario
      LEFT JOIN TipoGasto TG ON TG.idTipoGasto = CM.idTipoGasto
      LEFT JOIN Obras O ON O.idObra = CM.idObra
     WHERE CM.idEmpresa = @idEmpresa
       AND CM.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(CM.Estatus,'A') = 'A'
       AND CM.Total - dbo.fnComprasTotalPagado(CM.idCompra) > 0.009
       AND (ISNULL(@idProveedor,0) = 0 OR CM.idProveedor = @idProveedor)
     ORDER BY PR.Nombre, CM.Fecha
END
GO

CREATE PROCEDURE dbo.SPFacturasPorCobrar
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL,
    @idCliente int = NULL
AS
BEGIN
    -- Documents of the period with a balance to collect.
    SELECT F.idFactura AS idFactura,
           F.Fecha AS Fecha,
           C.Nombre AS Nombre,
           C.RFC AS RFC,
           TD.TipoDocumento AS TipoDocumento,
           F.Serie AS Serie,
           CONVERT(varchar(20), F.Folio) AS Folio,
           dbo.fnFacturaTotalCobrado(F.idFactura) AS Cobrado,
           F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) AS Saldo,
           F.Total AS Total,
           MP.ClaveMetodoPago + ' ' + MP.MetodoPago AS MetodoPago,
           FP.ClaveFormaPago + ' ' + FP.FormaPago AS FormaPago,
           E.Nombre AS EmisorNombre,
           E.LogoTipo AS Logotipo,
           DATEDIFF(day, F.Fecha, GETDATE()) AS Dias,
           CONVERT(datetime, @FechaInicial) AS FechaInicial,
           CONVERT(datetime, @FechaFinal) AS FechaFinal,
           F.RutaXML AS RutaXML,
           F.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario,
           V.Nombre AS Vendedor,
           F.UUID AS UUID,
           E.RFC AS RFCEmisor,
           CONVERT(varchar(20), F.idObra) AS ControlObra,
           O.Descripcion AS Obra
      FROM Facturas F
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN Usuarios U ON U.idUsuario = F.idUsuario
      LEFT JOIN Comisionista V ON V.idComisionista = F.idVendedor
      LEFT JOIN FormaPago33 FP ON FP.ClaveFormaPago = F.idFormaPago
      LEFT JOIN MetodoPago33 MP ON MP.ClaveMetodoPago = F.idMetodoPago
      LEFT JOIN CondicionesPago CP ON CP.idCondicionesPago = F.idCondicionesPago
      LEFT JOIN Monedas M ON M.idMoneda = F.idMoneda
      LEFT JOIN Obras O ON O.idObra = F.idObra
     WHERE F.idEmpresa = @idEmpresa
       AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'
       AND ISNULL(F.Estatus,'A') = 'A'
       AND F.Total - dbo.fnFacturaTotalCobrado(F.idFactura) > 0.009
       AND (ISNULL(@idCliente,0) = 0 OR F.idCliente = @idCliente)
     ORDER BY C.Nombre, F.Fecha
END
GO

CREATE PROCEDURE dbo.SPImprimeCobro
    @idCobro int = NULL
AS
BEGIN
    -- One payment received, for printing.
    SELECT CB.idCobro AS idCobro,
           CB.idFactura AS idFactura,
           CB.idTipoOperacion AS idTipoOperacion,
           E.Nombre AS EmisorNombre,
           C.Nombre AS Cliente,
           TOPR.TipoOperacion AS TipoOperacion,
           CB.idBanco AS idBanco,
           TD.TipoDocumento AS TipoDocumento,
           CB.Fecha AS Fecha,
           CB.Cantidad AS Cantidad,
           CB.NumeroDocumento AS NumeroDocumento,
           CB.idUsuario AS idUsuario,
           CB.Observaciones AS Observaciones,
           CB.idBancoOrigen AS idBancoOrigen,
           CB.FechaCaptura AS FechaCaptura,
           CB.idCuentaBanco AS idCuentaBanco,
           CB.idNotaVenta AS idNotaVenta,
           ISNULL(F.Serie,'') + CONVERT(varchar(20), F.Folio) AS FoliosFacturas,
           CB.RutaComprobante AS RutaComprobante
      FROM Cobros CB
      LEFT JOIN Facturas F ON F.idFactura = CB.idFactura
      LEFT JOIN Cliente C ON C.idCliente = F.idCliente
      LEFT JOIN Empresa E ON E.idEmpresa = F.idEmpresa
      LEFT JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
      LEFT JOIN TipoOperacion TOPR ON TOPR.idTipoOperacion = CB.idTipoOperacion
     WHERE CB.idCobro = @idCobro
END
GO

CREATE PROCEDURE dbo.SPImprimeOperacionCaja
    @idOperacionCaja int = NULL
AS
BEGIN
    -- One cash operation, for printing.
    SELECT OC.idOperacionCaja AS idOperacionCaja,
           OC.NotaVenta AS Observaciones,
           OC.Operacion AS Operacion,
           OC.Fecha AS Fecha,
           OC.Importe AS Importe,
           OC.Multiplicador AS Multiplicador,
           OC.idUsuario AS idUsuario,
           U.NombreCompleto AS Usuario,
           OC.Recibido AS Recibido
      FROM OperacionCaja OC
      LEFT JOIN Usuarios U ON U.idUsuario = OC.idUsuario
     WHERE OC.idOperacionCaja = @idOperacionCaja
END
GO

CREATE PROCEDURE dbo.SPResumenEjecutivo
    @FechaInicial varchar(20) = NULL,
    @FechaFinal varchar(20) = NULL,
    @idEmpresa int = NULL
AS
BEGIN
    -- Executive summary of the period: CFDI and non-CFDI sales, collected and paid, and the balance of each bank account.
    SELECT E.Nombre, CONVERT(datetime, @FechaInicial) AS FechaInicial, CONVERT(datetime, @FechaFinal) AS FechaFinal,
           (SELECT ISNULL(SUM(F.Total),0) FROM Facturas F INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
             WHERE F.idEmpresa = E.idEmpresa AND ISNULL(F.Estatus,'A') = 'A' AND ISNULL(TD.esCFD,1) = 1 AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59') AS TotalCFDi,
           (SELECT ISNULL(SUM(F.Total),0) FROM Facturas F INNER JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento
             WHERE F.idEmpresa = E.idEmpresa AND ISNULL(F.Estatus,'A') = 'A' AND ISNULL(TD.esCFD,1) = 0 AND F.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59') AS TotalNoCFDi,
           (SELECT ISNULL(SUM(CB.Cantidad),0) FROM Cobros CB INNER JOIN Facturas F ON F.idFactura = CB.idFactura
             WHERE F.idEmpresa = E.idEmpresa AND CB.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59') AS Cobros,
           (SELECT ISNULL(SUM(PG.cantidad),0) FROM Pagos PG INNER JOIN Compras CM ON CM.idCompra = PG.idCompra
             WHERE CM.idEmpresa = E.idEmpresa AND PG.Fecha BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59') AS Pagos,
           ISNULL(B.Banco,'') + ' ' + ISNULL(CTA.NumeroCuenta,'') AS Cuenta,
           ISNULL(CTA.Saldo,0) AS Saldo
      FROM Empresa E
      LEFT JOIN CuentasBancos CTA ON CTA.idEmpresa = E.idEmpresa
      LEFT JOIN Bancos B ON B.idBanco = CTA.idBanco
     WHERE E.idEmpresa = @idEmpresa
END
GO

-- ===================================================================================
-- The rows a new install starts with: what frmAgregarEmpresa writes for the first company
-- (its required fields, with placeholder values and the generic RFC) and what
-- frmInicializarSistema.InsertarUsuario writes for the first user (a / a, type 1, the
-- administrator) with its menu permissions 1 to 16. The company is in demo mode
-- (Empresa.esDEMO keeps its default) and has no activation key.
-- One SAT catalog row: the peso as currency 1, which the code takes as the default currency
-- (ISNULL(P.idMoneda,1) in the quotes and sales screens; 'MXN' in the payment complement) and
-- without which no product can be saved (frmProductos requires a currency).
-- The user types: nothing in the program writes TipoUsuarios, the first user is type 1 and the
-- authorization checks take type 1 as the administrator and any other type as a plain user.
-- ===================================================================================
INSERT INTO Monedas (Abreviatura, Descripcion) VALUES ('MXN', 'Peso mexicano')
INSERT INTO TipoUsuarios (TipoUsuario) VALUES ('Administrador')
INSERT INTO TipoUsuarios (TipoUsuario) VALUES ('Usuario')
DECLARE @idEmpresa int
DECLARE @idUsuario int
INSERT INTO Empresa (Nombre, RFC, Calle, NumeroExterior, Colonia, Localidad, Municipio, Estado, Pais, CodigoPostal, RutaArchivos, RutaArchivosNomina, RegimenFiscal, Alias, idPAC)
VALUES ('EMPRESA DEMO', 'AAA010101AAA', 'CONOCIDO', 'S/N', 'CENTRO', 'CENTRO', 'CENTRO', 'CENTRO', 'MEXICO', '00000', 'ArchivosXML\AAA010101AAA\', 'ArchivosXMLNomina\AAA010101AAA\', 'REGIMEN GENERAL', 'DEMO', 2)
SET @idEmpresa = SCOPE_IDENTITY()
INSERT INTO Usuarios (idEmpresa, Nombre, Apellido_Paterno, Apellido_Materno, Usuario, Password, idTipoUsuario)
VALUES (@idEmpresa, 'Administrador', 'del', 'sistema', 'a', 'a', 1)
SET @idUsuario = SCOPE_IDENTITY()
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 1)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 2)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 3)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 4)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 5)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 6)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 7)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 8)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 9)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 10)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 11)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 12)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 13)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 14)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 15)
INSERT INTO UsuarioPermisos (idUsuario, tagMenu) VALUES (@idUsuario, 16)
-- The company's configuration (CONTA_Configuracion), with the defaults the program assumes when
-- a flag is unset: every 0/1 switch off ("0"; Premium, the paid cancellation service, too) but
-- AplicaIVA, on, so that an invoice carries the IVA its lines charge; 2
-- decimals for quantities and prices (fnCantidadCerosParaFormat's "0.00"), the product search from
-- the 4th character (CantidadCaracteresBusqueda 3), one ticket tab and one copy of each ticket, no
-- order expiry, no web products account and the standard ticket layout (idFormatoTicket 0, not the
-- 58mm 6). The default payment form, method, terms and use are '0', the lists' "select" entry that
-- the screens refuse; the format and scale-port columns name rows or devices a new install does
-- not have, and stay empty.
INSERT INTO CONTA_Configuracion (
    idEmpresa, DecimalesCantidad, DecimalesPrecio, CantidadCaracteresBusqueda,
    CantidadCopiasTicket, CantidadCopiasTicketPedido, CantidadTickets, DiasVigenciaPedido,
    ProductosWEB, idFormatoTicket, PorcientoComisionTC, LimiteEfectivoCaja, PorcentajeMoratorio,
    ComisionServicio, ComisionTiempoAire, GraficaBancos, ResumenEjecutivo, CostoAlmacen,
    CostoVendido, ProductosDebajoMinimo, MostrarCantidadTimbres, ReporteMovimientoProductos,
    ReportePagosRealizados, ReporteCobrosRealizados, ReporteFacturasEmitidas, AplicaIVA,
    ManejaSerie, PermiteVentaNegativos, ImprimeDetallePaquete, TieneNomina, SNCF, RedondeaPrecio,
    TieneComplemento, TieneAddenda, TienePoliza, MostrarPreciosConImpuestos,
    BusquedaPorCodigoBarras, LeerXMLCompras, CombosCliente, PedidosPuntoVenta,
    FolioPedidoPorUsuario, DescuentoPorImporte, ComisionesFacturaPagada, OtrosPreciosPorciento,
    ComplementoPagoEnCobros, DividirFacturas, Premium, ControlObras, CostoPromedio,
    MultiEmpresaCompartida, esTransportista, ActivarEdicionPOS, VentasDebajoCosto,
    PonerMotivoDescuento, ImprimirSurtido, ModuloVehicular, SumarProductosIguales,
    ModuloRestaurante, FacturarNotasVenta, EliminaImpuestosFacturaGlobal, EliminaPartePaquete,
    ListarProductosClientes, MostrarTara, ModificarCosto, ConectaInternet, AutoFactura,
    PermiteExportarCambioPrecios, BaseDatosNube, ConvertiraPesos, PrecioPorNumero,
    CantidadLetrasIngles, VendedorPorUsuario, PagoServicios, VentaPrecioCeros, HuellaDigital, GYM,
    idFormaPagoDefault, idMetodoPagoDefault, idCondicionesPagoDefault, idUsoCFDiDefault)
VALUES (
    @idEmpresa, '2', '2', '3', '1', '1', '1', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0',
    '0', '0', '0', '0', '0', '0', '0', '0', '1', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0',
    '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0',
    '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0', '0',
    '0', '0', '0', '0', '0', '0')
GO
