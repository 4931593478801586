-- PedidosWEB.sql: the web orders database (StringConeccionPedidosWEB), in T-SQL, in its plainest
-- working form. ModuleGenerales.AsignarConexiones builds its connection string from the main one
-- with Initial Catalog PedidosWEB. The program reads the web users of its branch, the orders they
-- placed with their products, marks an order as downloaded, and exports its clients and products here
-- (frmPedidosCliente, frmPrincipal, ModuleGenerales). Batches are separated by GO lines.

-- A web user (seller) of a branch; CreadoPor is the web user that created it.
CREATE TABLE dbo.usuario (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nombre varchar(250) NULL,
    RFC varchar(50) NULL,
    SucursalWEB varchar(50) NULL,
    CreadoPor int NULL
)
GO
-- A client exported from the desktop program: ClienteId is its idCliente there.
CREATE TABLE dbo.cliente (
    id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    SucursalWEB varchar(50) NULL,
    UsuarioId int NULL,
    ClienteId int NULL,
    Nombre varchar(250) NULL,
    RFC varchar(50) NULL,
    Referencia varchar(250) NULL,
    Calle varchar(250) NULL,
    NumeroExterior varchar(50) NULL,
    NumeroInterior varchar(50) NULL,
    Colonia varchar(250) NULL,
    Localidad varchar(250) NULL,
    Municipio varchar(250) NULL,
    Estado varchar(250) NULL,
    Pais varchar(250) NULL,
    CodigoPostal varchar(20) NULL,
    Contacto varchar(250) NULL,
    Telefonos varchar(250) NULL,
    email varchar(250) NULL,
    Estatus varchar(1) NULL DEFAULT 'A',
    Vendedor varchar(250) NULL,
    FechaRegistro datetime NULL DEFAULT GETDATE()
)
GO
-- A product offered on the web; IdProducto is its idProducto in the desktop program, which exports
-- the active products of its web branch (SucursalWEB) and their stock.
CREATE TABLE dbo.Producto (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    SucursalWEB varchar(50) NULL,
    UsuarioId int NULL,
    IdProducto int NULL,
    Nombre varchar(250) NULL,
    Precio decimal(18,6) NULL,
    Existencia decimal(18,6) NULL,
    PorcientoIva decimal(18,6) NULL,
    PorcientoIeps decimal(18,6) NULL
)
GO
-- An order placed on the web; Estatus 4 is a finished order, EstatusDescargado 1 once the
-- desktop program has taken it.
CREATE TABLE dbo.pedido (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    UsuarioId int NULL,
    ClienteId int NULL,
    NumeroPedido int NULL,
    FechaRegistro datetime NULL DEFAULT GETDATE(),
    Total decimal(18,6) NULL,
    Estatus int NULL,
    EstatusDescargado int NULL DEFAULT 0
)
GO
-- The products of an order.
CREATE TABLE dbo.RelacionPedidoProducto (
    Id int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    PedidoID int NULL,
    ProductoId int NULL,
    Cantidad decimal(18,6) NULL,
    Total decimal(18,6) NULL,
    Observaciones varchar(max) NULL
)
GO
