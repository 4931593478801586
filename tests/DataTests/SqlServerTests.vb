Imports System.Data.SqlClient
Imports System.IO
Imports ClassDatos
Imports Xunit

''' <summary>
''' The program's data code (datos, SqlHelper, SqlClient as the forms use it) against the SQL
''' Server stand-in, on the test catalog in db/DataTests.sql.
''' </summary>
<Collection("StandIn")>
Public Class SqlServerTests

    Private ReadOnly cs As String

    Public Sub New(ByVal standIn As StandIn)
        cs = standIn.ConnectionString
    End Sub

    Private Function NewBank(ByVal conn As SqlConnection, ByVal nombre As String) As Integer
        SqlHelper.ExecuteNonQuery(conn, CommandType.Text, "INSERT INTO Bancos (Nombre) VALUES (@n)", New SqlParameter("@n", nombre))
        Return CInt(SqlHelper.ExecuteDataset(conn, CommandType.Text, "SELECT idBanco FROM Bancos WHERE Nombre = @n",
                                             New SqlParameter("@n", nombre)).Tables(0).Rows(0)(0))
    End Function

    <Fact>
    Public Sub LoadDataSet_RunsABatchAndTypesAPlaceholderCombo()
        ' The combo pattern of the forms: '' in the placeholder row reads as 0 in an int column.
        Dim dt As DataTable = datos.LoadDataSet(
            "INSERT INTO Bancos (Nombre, Saldo) VALUES ('Banorte', 12.5); " &
            "SELECT '' AS idBanco, '--Seleccione--' AS Nombre, NULL AS Saldo, NULL AS Alta UNION " &
            "SELECT B.idBanco, B.Nombre + ' |' + ISNULL(B.Estatus, ''), B.Saldo, B.Alta FROM dbo.[Bancos] B WITH (NOLOCK) " &
            "WHERE B.Nombre = 'BANORTE  ' AND B.Activo = 1 ORDER BY 1", New SqlConnection(cs))

        Assert.Equal(GetType(Integer), dt.Columns("idBanco").DataType)
        Assert.Equal(GetType(Decimal), dt.Columns("Saldo").DataType)
        Assert.Equal(GetType(Date), dt.Columns("Alta").DataType)
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal(0, CInt(dt.Rows(0)("idBanco")))
        Assert.Equal("Banorte |A", CStr(dt.Rows(1)("Nombre")))
        Assert.Equal(12.5D, CDec(dt.Rows(1)("Saldo")))
        Assert.Equal(Date.Today, CDate(dt.Rows(1)("Alta")).Date)
    End Sub

    <Fact>
    Public Sub ExecuteDataset_FiltersByTypedParametersAndDateStrings()
        Using conn As New SqlConnection(cs)
            Dim id As Integer = NewBank(conn, "Inbursa")
            For Each m In {(New Date(2024, 1, 10), 10.25D), (New Date(2024, 1, 20), 5D), (New Date(2024, 2, 5), 1D)}
                SqlHelper.ExecuteNonQuery(conn, CommandType.Text, "INSERT INTO Movimientos (idBanco, Fecha, Importe) VALUES (@id, @f, @i)",
                                          New SqlParameter("@id", id), New SqlParameter("@f", m.Item1), New SqlParameter("@i", m.Item2))
            Next

            Dim dt As DataTable = SqlHelper.ExecuteDataset(conn, CommandType.Text,
                "SELECT TOP 2 CONVERT(varchar(10), Fecha, 103) AS Dia, Importe, DATEDIFF(day, Fecha, @FechaFinal) AS Dias, YEAR(Fecha) AS Anio " &
                "FROM Movimientos WHERE idBanco = @id AND Fecha BETWEEN @FechaInicial AND @FechaFinal ORDER BY Fecha DESC",
                New SqlParameter("@id", id),
                New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20) With {.Value = "20240101"},
                New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20) With {.Value = "20240131"}).Tables(0)

            Assert.Equal({"20/01/2024", "10/01/2024"}, dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Dia"))).ToArray())
            Assert.Equal(10.25D, CDec(dt.Rows(1)("Importe")))
            Assert.Equal({11, 21}, dt.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("Dias"))).ToArray())
            Assert.Equal(GetType(Integer), dt.Columns("Anio").DataType)
            Assert.Equal(2024, CInt(dt.Rows(0)("Anio")))

            ' A date expression against date strings, as in SPRetencionesCanceladasPorFecha.
            Assert.Equal(2, CInt(SqlHelper.ExecuteDataset(conn, CommandType.Text,
                "SELECT COUNT(*) FROM Movimientos WHERE idBanco = @id AND ISNULL(Fecha, GETDATE()) BETWEEN @FechaInicial AND @FechaFinal + ' 23:59:59'",
                New SqlParameter("@id", id), New SqlParameter("@FechaInicial", "20240101"), New SqlParameter("@FechaFinal", "20240120")).Tables(0).Rows(0)(0)))
        End Using
    End Sub

    <Fact>
    Public Sub StoredProcedure_ReturnsTheNewIdThroughItsOutputParameter()
        Using conn As New SqlConnection(cs)
            Dim id As Integer = NewBank(conn, "Santander")
            Dim salida As New SqlParameter("@idMovimiento", SqlDbType.Int) With {.Direction = ParameterDirection.Output}
            Dim retorno As New SqlParameter("@RETURN_VALUE", SqlDbType.Int) With {.Direction = ParameterDirection.ReturnValue}
            SqlHelper.ExecuteNonQuery(conn, CommandType.StoredProcedure, "dbo.SPInsertMovimiento",
                                      New SqlParameter("@idBanco", id), New SqlParameter("@Fecha", "20240315"),
                                      New SqlParameter("@Importe", 99.5D), salida, retorno)
            Assert.Equal(0, CInt(retorno.Value))
            Dim ds As New DataSet
            SqlHelper.FillDataset(conn, CommandType.Text,
                "SELECT idBanco, Fecha FROM Movimientos WHERE idMovimiento = @m; SELECT Saldo, dbo.fnSaldoBanco(idBanco) AS Calculado FROM Bancos WHERE idBanco = @b",
                ds, {"Movimiento", "Banco"}, New SqlParameter("@m", salida.Value), New SqlParameter("@b", id))
            Assert.Equal(id, CInt(ds.Tables("Movimiento").Rows(0)("idBanco")))
            Assert.Equal(New Date(2024, 3, 15), CDate(ds.Tables("Movimiento").Rows(0)("Fecha")))
            Assert.Equal(99.5D, CDec(ds.Tables("Banco").Rows(0)("Saldo")))
            Assert.Equal(99.5D, CDec(ds.Tables("Banco").Rows(0)("Calculado")))

            ' An unknown bank takes the procedure's early RETURN.
            SqlHelper.ExecuteNonQuery(conn, CommandType.StoredProcedure, "SPInsertMovimiento",
                                      New SqlParameter("@idBanco", -1), New SqlParameter("@Fecha", "20240315"),
                                      New SqlParameter("@Importe", 1D), salida, retorno)
            Assert.Equal(1, CInt(retorno.Value))
            Assert.Equal(0, CInt(salida.Value))
        End Using
    End Sub

    <Fact>
    Public Sub Transaction_KeepsCommittedWorkAndDropsRolledBackWork()
        Using conn As New SqlConnection(cs)
            conn.Open()
            For Each commit As Boolean In {False, True}
                Using tr As SqlTransaction = conn.BeginTransaction()
                    Dim ins As New SqlCommand("INSERT INTO Bancos (Nombre) VALUES (@n); INSERT INTO Bancos (Nombre) VALUES (@n + ' 2')", conn, tr)
                    ins.Parameters.AddWithValue("@n", If(commit, "Kept", "Dropped"))
                    Assert.Equal(2, ins.ExecuteNonQuery())
                    Dim upd As New SqlCommand("UPDATE Bancos SET Estatus = 'B' WHERE Nombre LIKE @n", conn, tr)
                    upd.Parameters.AddWithValue("@n", If(commit, "kept%", "dropped%"))
                    Assert.Equal(2, upd.ExecuteNonQuery())
                    If commit Then tr.Commit() Else tr.Rollback()
                End Using
            Next
        End Using
        ' A pooled connection comes back reset.
        Using conn As New SqlConnection(cs)
            Dim dt As DataTable = datos.LoadDataSet("SELECT Nombre, Estatus FROM Bancos WHERE Nombre LIKE 'kept%' OR Nombre LIKE 'dropped%' ORDER BY Nombre", conn)
            Assert.Equal({"Kept", "Kept 2"}, dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Nombre"))).ToArray())
            Assert.Equal("B", CStr(dt.Rows(0)("Estatus")))
        End Using
    End Sub

    <Fact>
    Public Sub CreateItem_DuplicateNameNamesTheUniqueIndex()
        Using frm As New Form, conn As New SqlConnection(cs)
            Dim txtBanco As New TextBox With {.Name = "txtBanco", .Text = "Banjército"}
            frm.Controls.Add(New TextBox With {.Name = "txtIdBanco"})
            frm.Controls.Add(txtBanco)
            Dim fields As New Dictionary(Of String, String()) From {
                {"txtIdBanco", New String() {"idBanco", "KA", "N"}},
                {"txtBanco", New String() {"Nombre", "M", "V"}}}
            datos.CreateItem(fields, "Bancos", frm, conn)
            txtBanco.Text = "BANJÉRCITO "
            Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() datos.CreateItem(fields, "Bancos", frm, conn))
            ' The forms test the message with InStr(ex.Message, "idx_Bancos").
            Assert.True(InStr(ex.Message, "idx_Bancos") > 0, ex.Message)
            Assert.StartsWith("Cannot insert duplicate key row in object 'dbo.Bancos' with unique index 'idx_Bancos'.", ex.Message)
        End Using
    End Sub

    <Fact>
    Public Sub CreateItem_StoresNullForAnOptionalListWithNothingSelected()
        Using frm As New Form, conn As New SqlConnection(cs)
            frm.Controls.Add(New TextBox With {.Name = "txtBanco", .Text = "Sin estatus"})
            frm.Controls.Add(New ComboBox With {.Name = "cbEstatus"})
            Dim fields As New Dictionary(Of String, String()) From {
                {"txtBanco", New String() {"Nombre", "M", "V"}},
                {"cbEstatus", New String() {"Estatus", "", "V"}}}
            datos.CreateItem(fields, "Bancos", frm, conn)
            Assert.Equal(1, CInt(SqlHelper.ExecuteDataset(conn, CommandType.Text, "SELECT COUNT(*) FROM Bancos WHERE Nombre = 'Sin estatus' AND Estatus IS NULL").Tables(0).Rows(0)(0)))
        End Using
    End Sub

    <Fact>
    Public Sub ProgramQueries_JoinOrderInsertWithoutColumnListAndDecimalDivision()
        Using conn As New SqlConnection(cs)
            Dim id As Integer = NewBank(conn, "Afirme")
            ' The copy of advances into Cobros (frmPuntodeVenta): no column list, the identity skipped.
            SqlHelper.ExecuteNonQuery(conn, CommandType.Text, "INSERT INTO Movimientos WITH (ROWLOCK) VALUES (" & id & ", '20240105', 7.5)")
            SqlHelper.ExecuteNonQuery(conn, CommandType.Text,
                "insert into Movimientos WITH (ROWLOCK) SELECT idBanco, Fecha, Importe * 2 FROM Movimientos Where idBanco in (" & id & ")")
            ' The document-type combo (FillTipoDocumentoNoCFD): ORDER BY the output name of a qualified column;
            ' the price list's tax terms (P.Porcientoieps/100): a whole decimal value divides as a decimal.
            Dim dt As DataTable = datos.LoadDataSet(
                "select Movimientos.idBanco, Importe, Importe/100 as Tasa from Movimientos with (NOLOCK) inner join Bancos with (NOLOCK) on Bancos.idBanco = Movimientos.idBanco " &
                "where Bancos.Nombre = 'Afirme' order by idBanco, Importe", conn)
            Assert.Equal({7.5D, 15D}, dt.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("Importe"))).ToArray())
            Assert.Equal(0.15D, CDec(dt.Rows(1)("Tasa")))
            Assert.Equal(id, CInt(dt.Rows(1)("idBanco")))
        End Using
    End Sub

    <Fact>
    Public Sub PassphraseEncryption_ReadsBackOnlyWithTheSamePassphrase()
        ' The stamp counts of frmEmpresaTimbres: stored with ENCRYPTBYPASSPHRASE, shown through DECRYPTBYPASSPHRASE.
        Using conn As New SqlConnection(cs)
            Dim id As Integer = NewBank(conn, "Timbres")
            SqlHelper.ExecuteNonQuery(conn, CommandType.Text, "UPDATE Bancos SET Timbres = ENCRYPTBYPASSPHRASE('CLAVE','150') WHERE idBanco = " & id)
            Dim dt As DataTable = datos.LoadDataSet(
                "Select isnull(CONVERT(varchar(9),DECRYPTBYPASSPHRASE('CLAVE',B.Timbres)),0) as Comprados" &
                ",isnull(CONVERT(varchar(9),DECRYPTBYPASSPHRASE('OTRA',B.Timbres)),0) as Otra, B.Timbres FROM Bancos B Where B.idBanco = " & id, conn)
            Assert.Equal("150", CStr(dt.Rows(0)("Comprados")))
            Assert.Equal("0", CStr(dt.Rows(0)("Otra")))
            Assert.DoesNotContain("150", Text.Encoding.ASCII.GetString(CType(dt.Rows(0)("Timbres"), Byte())))
        End Using
    End Sub

    <Fact>
    Public Sub BackupDatabase_WritesACopyOfTheCatalog()
        Dim file As String = Path.Combine(Path.GetTempPath(), "DataTests-" & Guid.NewGuid().ToString("N") & ".bak")
        Try
            Using conn As New SqlConnection(cs)
                NewBank(conn, "Respaldo")
                SqlHelper.ExecuteNonQuery(conn, CommandType.Text,
                    "BACKUP DATABASE @NombreDatabase TO DISK =  @Ruta WITH INIT ,  NOUNLOAD, Name = @Nombre,  NOSKIP ,  STATS = 10,  NOFORMAT;",
                    New SqlParameter("@NombreDatabase", "DataTests"), New SqlParameter("@Ruta", file), New SqlParameter("@Nombre", "DataTests.bak"))
            End Using
            Assert.True(New FileInfo(file).Length > 0)
            Assert.Contains("Respaldo", Text.Encoding.UTF8.GetString(IO.File.ReadAllBytes(file)))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

End Class
