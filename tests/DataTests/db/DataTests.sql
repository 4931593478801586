-- Test catalog for DataTests: the shapes the program's data code relies on.
CREATE TABLE dbo.Bancos (
    idBanco int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    Nombre varchar(50) NOT NULL,
    Saldo money NULL,
    Alta datetime NOT NULL DEFAULT (getdate()),
    Activo bit NOT NULL DEFAULT (1),
    Estatus char(1) NULL DEFAULT ('A'),
    Timbres varbinary(max) NULL
)
GO
CREATE UNIQUE INDEX idx_Bancos ON dbo.Bancos (Nombre)
GO
CREATE TABLE dbo.Movimientos (
    idMovimiento int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idBanco int NOT NULL,
    Fecha datetime NOT NULL,
    Importe decimal(18,2) NOT NULL
)
GO
CREATE FUNCTION dbo.fnSaldoBanco (@idBanco int) RETURNS decimal(18,2)
AS
BEGIN
    DECLARE @Saldo decimal(18,2)
    SELECT @Saldo = SUM(Importe) FROM Movimientos WITH (NOLOCK) WHERE idBanco = @idBanco
    RETURN ISNULL(@Saldo, 0)
END
GO
CREATE PROCEDURE dbo.SPInsertMovimiento
    @idBanco int,
    @Fecha varchar(20),
    @Importe decimal(18,2),
    @idMovimiento int OUTPUT
AS
BEGIN
    SET NOCOUNT ON
    IF NOT EXISTS (SELECT 1 FROM Bancos WHERE idBanco = @idBanco AND Estatus = 'A')
    BEGIN
        SET @idMovimiento = 0
        RETURN 1
    END
    INSERT INTO Movimientos (idBanco, Fecha, Importe) VALUES (@idBanco, @Fecha, @Importe)
    SELECT @idMovimiento = SCOPE_IDENTITY()
    UPDATE Bancos SET Saldo = dbo.fnSaldoBanco(@idBanco) WHERE idBanco = @idBanco
    RETURN 0
END
GO
