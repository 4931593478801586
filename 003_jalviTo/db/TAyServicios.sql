-- TAyServicios.sql: the phone top-up and bill payment database (StringConeccionTAyServicios), in
-- T-SQL, in its plainest working form. ModuleGenerales.AsignarConexiones builds its connection
-- string from the main one with Initial Catalog TAyServicios. frmRecargasRegistro records here,
-- through SERVICIOS_Configuracion_Insert, the account a company opened with the top-up service.
-- Batches are separated by GO lines.

CREATE TABLE dbo.SERVICIOS_Configuracion (
    idConfiguracion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idSYBERIA int NULL,
    cuentaID varchar(250) NULL,
    perfilID varchar(250) NULL,
    Estatus varchar(50) NULL,
    ReferenciaPagos varchar(250) NULL,
    ReportarCompraKEY varchar(250) NULL,
    ReportarCompraURL varchar(250) NULL,
    dominio varchar(250) NULL,
    via varchar(250) NULL,
    rolDefault varchar(250) NULL,
    NumeroCuenta varchar(250) NULL,
    Usuario varchar(250) NULL,
    Nombre varchar(250) NULL,
    KeyUsuario varchar(250) NULL,
    nipUsuario varchar(250) NULL,
    NombreCompleto varchar(250) NULL,
    UID varchar(250) NULL,
    Password varchar(250) NULL,
    email varchar(250) NULL,
    envioEmail varchar(250) NULL,
    UsuarioID varchar(250) NULL,
    FechaRegistro datetime NULL DEFAULT GETDATE()
)
GO
CREATE PROCEDURE dbo.SERVICIOS_Configuracion_Insert
    @idSYBERIA int = NULL,
    @cuentaID varchar(250) = NULL,
    @perfilID varchar(250) = NULL,
    @Estatus varchar(50) = NULL,
    @ReferenciaPagos varchar(250) = NULL,
    @ReportarCompraKEY varchar(250) = NULL,
    @ReportarCompraURL varchar(250) = NULL,
    @dominio varchar(250) = NULL,
    @via varchar(250) = NULL,
    @rolDefault varchar(250) = NULL,
    @NumeroCuenta varchar(250) = NULL,
    @Usuario varchar(250) = NULL,
    @Nombre varchar(250) = NULL,
    @KeyUsuario varchar(250) = NULL,
    @nipUsuario varchar(250) = NULL,
    @NombreCompleto varchar(250) = NULL,
    @UID varchar(250) = NULL,
    @Password varchar(250) = NULL,
    @email varchar(250) = NULL,
    @envioEmail varchar(250) = NULL,
    @UsuarioID varchar(250) = NULL
AS
BEGIN
    INSERT INTO SERVICIOS_Configuracion (idSYBERIA, cuentaID, perfilID, Estatus, ReferenciaPagos, ReportarCompraKEY, ReportarCompraURL, dominio, via,
           rolDefault, NumeroCuenta, Usuario, Nombre, KeyUsuario, nipUsuario, NombreCompleto, UID, Password, email, envioEmail, UsuarioID)
    VALUES (@idSYBERIA, @cuentaID, @perfilID, @Estatus, @ReferenciaPagos, @ReportarCompraKEY, @ReportarCompraURL, @dominio, @via,
           @rolDefault, @NumeroCuenta, @Usuario, @Nombre, @KeyUsuario, @nipUsuario, @NombreCompleto, @UID, @Password, @email, @envioEmail, @UsuarioID)
END
GO
