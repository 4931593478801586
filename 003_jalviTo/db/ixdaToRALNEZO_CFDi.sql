-- ixdaToRALNEZO_CFDi.sql: the provider's database (StringConeccionIxdatoWEB), in T-SQL, in its
-- plainest working form. frmLogin takes its connection string from
-- My.Settings.ixdaToRALNEZO_CFDiConnectionString, whose Initial Catalog is ixdaToRALNEZO_CFDi.
-- The program reads here the stamp purchases assigned to a company (by its idSYBERIA) that it has
-- not yet taken, copies them into its own EmpresaTimbres and marks them as taken
-- (frmEmpresaTimbres). Batches are separated by GO lines.

CREATE TABLE dbo.SYBERIA_TimbresAsignacion (
    idSyberiaTimbresAsignacion int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    idSyberiaTimbres int NULL,
    FechaCompra datetime NULL DEFAULT GETDATE(),
    TotalTImbres int NULL,
    Referencia varchar(250) NULL,
    ActualizadoSyberia int NULL DEFAULT 0
)
GO
