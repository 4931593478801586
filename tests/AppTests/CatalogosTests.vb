Imports System.Data.SqlClient
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' The catalogs (issue 11): the shared catalog pattern once per kind of key (frmTallas, keyed by an
''' identity; frmPaises, keyed by a SAT key typed by the user), then clients, products and suppliers.
''' </summary>
<Collection("Programa")>
Public Class CatalogosTests

    Private ReadOnly programa As Programa

    Public Sub New(ByVal programa As Programa)
        Me.programa = programa
    End Sub

    <Fact>
    Public Sub IdKeyedCatalogSavesRenamesAndDeletesARow()
        Dim talla As String = Unico("T")
        Using catalogo As New frmTallas
            catalogo.Show()
            Application.DoEvents()
            catalogo.txtTalla.Text = talla
            Assert.Empty(Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick()))
            Dim id As Integer = CInt(programa.Valor("SELECT idTalla FROM Tallas WHERE Talla = @t", New SqlParameter("@t", talla)))

            Elegir(catalogo.dgTallas, "Talla", talla)
            catalogo.txtTalla.Text = talla & "X"
            Assert.Contains("Información guardada correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick())))
            Assert.Equal(talla & "X", programa.Valor("SELECT Talla FROM Tallas WHERE idTalla = @id", New SqlParameter("@id", id)))

            Elegir(catalogo.dgTallas, "Talla", talla & "X")
            Mensajes.Atendiendo(Sub() catalogo.btnEliminar.PerformClick(), "Yes")
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM Tallas WHERE idTalla = @id", New SqlParameter("@id", id))))
            catalogo.Close()
        End Using
    End Sub

    <Fact>
    Public Sub IdKeyedCatalogRefusesABlankNameAndADuplicate()
        Dim talla As String = Unico("D")
        Using catalogo As New frmTallas
            catalogo.Show()
            Application.DoEvents()
            Dim antes As Integer = CInt(programa.Valor("SELECT COUNT(*) FROM Tallas"))
            Assert.Contains("no puede ser blanco", String.Join("|", Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick())))
            Assert.Equal(antes, CInt(programa.Valor("SELECT COUNT(*) FROM Tallas")))

            catalogo.txtTalla.Text = talla
            catalogo.btnGuardar.PerformClick()
            catalogo.txtTalla.Text = talla
            Assert.Contains("Talla existe.", String.Join("|", Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick())))
            Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM Tallas WHERE Talla = @t", New SqlParameter("@t", talla))))
            catalogo.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SatKeyedCatalogSavesTheTypedKeyAndRefusesItTwice()
        Dim clave As String = Unico("P")
        Using catalogo As New frmPaises
            catalogo.Show()
            Application.DoEvents()
            catalogo.txtClavePais.Text = clave
            catalogo.txtPais.Text = "País " & clave
            Assert.Empty(Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick()))
            Assert.Equal("País " & clave, programa.Valor("SELECT Pais FROM Paises WHERE ClavePais = @c", New SqlParameter("@c", clave)))

            catalogo.txtClavePais.Text = clave
            catalogo.txtPais.Text = "Otro"
            Assert.Contains("País existe.", String.Join("|", Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick())))
            Assert.Equal("País " & clave, programa.Valor("SELECT Pais FROM Paises WHERE ClavePais = @c", New SqlParameter("@c", clave)))
            catalogo.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ClientIsSavedWithItsRfcAsCodeFoundByRfcUpdatedAndDeleted()
        Dim rfc As String = Unico("C").PadRight(12, "A"c).Substring(0, 12)
        Using clientes As New frmClientes
            clientes.Show()
            Application.DoEvents()
            clientes.txtNombre.Text = "Cliente " & rfc
            clientes.txtRFC.Text = rfc
            Assert.Contains("Cliente guardado correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() clientes.btnGuardar.PerformClick())))
            clientes.Close()
        End Using
        Dim id As Integer = CInt(programa.Valor("SELECT idCliente FROM Cliente WHERE RFC = @r", New SqlParameter("@r", rfc)))
        Assert.Equal(rfc, programa.Valor("SELECT CodigoCliente FROM Cliente WHERE idCliente = @id", New SqlParameter("@id", id)))
        Assert.Equal(DatosEmpresa.idEmpresa, CInt(programa.Valor("SELECT idEmpresa FROM Cliente WHERE idCliente = @id", New SqlParameter("@id", id))))

        ' Another form opens it as a search dialog with the RFC put in txtRFC: the one match is loaded.
        Using busqueda As New frmClientes
            busqueda.txtRFC.Text = rfc
            busqueda.Show()
            Application.DoEvents()
            Assert.Equal(CStr(id), busqueda.txtidCliente.Text)
            Assert.Equal("Cliente " & rfc, busqueda.txtNombre.Text)
            busqueda.txtTelefonos.Text = "555 0101"
            Assert.Contains("Cliente guardado correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() busqueda.btnGuardar.PerformClick())))
            Assert.Equal("555 0101", programa.Valor("SELECT Telefonos FROM Cliente WHERE idCliente = @id", New SqlParameter("@id", id)))

            Mensajes.Atendiendo(Sub() busqueda.btnEliminar.PerformClick(), "Yes")
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM Cliente WHERE idCliente = @id", New SqlParameter("@id", id))))
            busqueda.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ProductNeedsItsCodeAndIsSavedWithThePickedUnitAndItsPriceWithVat()
        Dim codigo As String = Unico("PR")
        Dim unidad As String = Unico("U")
        Using productos As New frmProductos
            productos.Show()
            Application.DoEvents()
            productos.txtProducto.Text = "Producto " & codigo
            productos.txtPrecio.Text = "100"
            Assert.Contains("no puede ser blanco", String.Join("|", Mensajes.Atendiendo(Sub() productos.btnGuardar.PerformClick())))
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM Productos WHERE Producto = @p", New SqlParameter("@p", "Producto " & codigo))))

            ' The unit is added in its catalog, opened from the product, and picked there.
            Mensajes.Atendiendo(Sub() productos.btnUnidadMedida.PerformClick(), ventana:=
                Sub(f)
                    Dim catalogo As frmUnidadMedida = CType(f, frmUnidadMedida)
                    catalogo.txtClaveUnidadMedida.Text = unidad
                    catalogo.txtUnidadMedida.Text = "Unidad " & unidad
                    catalogo.btnGuardar.PerformClick()
                    Elegir(catalogo.dgUnidadMedida, "ClaveUnidadMedida", unidad)
                End Sub)
            productos.txtIdentificador.Text = codigo
            Assert.Contains("Producto guardado correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() productos.btnGuardar.PerformClick())))
            productos.Close()
        End Using
        Dim iva As Decimal = CDec(programa.Valor("SELECT dbo.fnIvaVigente(@e)", New SqlParameter("@e", DatosEmpresa.idEmpresa)))
        Assert.True(iva > 0)
        Assert.Equal(Math.Round(100D * (1D + iva / 100D), 2), CDec(programa.Valor("SELECT PrecioConIVA FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo))))
        Assert.Equal(100D, CDec(programa.Valor("SELECT Precio FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo))))
        Assert.Equal(programa.Valor("SELECT idUnidadMedida FROM UnidadMedida WHERE ClaveUnidadMedida = @u", New SqlParameter("@u", unidad)),
                     programa.Valor("SELECT idUnidadMedida FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo)))
    End Sub

    <Fact>
    Public Sub SupplierNeedsACountryAndStateAndARfcOfItsOwn()
        Dim rfc As String = Unico("S").PadRight(12, "B"c).Substring(0, 12)
        ' FillEstados cuts the country key to three characters.
        Dim clave As String = Unico("Q").Substring(0, 3)
        programa.Valor("INSERT INTO Paises (ClavePais, Pais) VALUES (@c, @p)", New SqlParameter("@c", clave), New SqlParameter("@p", "País " & clave))
        programa.Valor("INSERT INTO Estados (Descripcion, ClavePais, ClaveEstado) VALUES (@d, @c, @e)", New SqlParameter("@d", "Estado " & clave), New SqlParameter("@c", clave), New SqlParameter("@e", "E" & clave))
        Using proveedores As New frmProveedores
            proveedores.Show()
            Application.DoEvents()
            proveedores.txtNombre.Text = "Proveedor " & rfc
            proveedores.txtRFC.Text = rfc
            Assert.Contains("Seleccione país.", String.Join("|", Mensajes.Atendiendo(Sub() proveedores.btnGuardar.PerformClick())))

            proveedores.cbPais.SelectedValue = clave
            proveedores.cbEstado.SelectedValue = "E" & clave
            Assert.Contains("Proveedor guardado correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() proveedores.btnGuardar.PerformClick())))
            Assert.Equal("Estado " & clave, programa.Valor("SELECT Estado FROM Proveedor WHERE RFC = @r", New SqlParameter("@r", rfc)))

            proveedores.btnLimpiar.PerformClick()
            proveedores.txtNombre.Text = "Otro " & rfc
            proveedores.txtRFC.Text = rfc
            proveedores.cbPais.SelectedValue = clave
            proveedores.cbEstado.SelectedValue = "E" & clave
            Assert.Contains("RFC de proveedor ya existe.", String.Join("|", Mensajes.Atendiendo(Sub() proveedores.btnGuardar.PerformClick())))
            Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM Proveedor WHERE RFC = @r", New SqlParameter("@r", rfc))))
            proveedores.Close()
        End Using
    End Sub

    ''' <summary>A short text of its own for each test run (the tests share one database).</summary>
    Friend Shared Function Unico(ByVal prefijo As String) As String
        Return prefijo & Guid.NewGuid().ToString("N").Substring(0, 8).ToUpper()
    End Function

    ''' <summary>Clicks the grid row whose column holds the value, as a user picks a row.</summary>
    Private Shared Sub Elegir(ByVal grid As DataGridView, ByVal columna As String, ByVal valor As String)
        Dim fila As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(columna).Value) = valor)
        grid.CurrentCell = fila.Cells(columna)
        fila.Selected = True
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.Instance Or BindingFlags.NonPublic).
            Invoke(grid, {New DataGridViewCellEventArgs(fila.Cells(columna).ColumnIndex, fila.Index)})
    End Sub

End Class

''' <summary>
''' Like Dialogos.Cerrando, but keeps the message of each box too (Mono's MessageBox form holds it
''' in a private field) and can answer a question box by its button.
''' </summary>
Public Module Mensajes

    Public Function Atendiendo(ByVal accion As Action, Optional ByVal boton As String = Nothing, Optional ByVal ventana As Action(Of Form) = Nothing) As List(Of String)
        Dim antes As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim textos As New List(Of String)
        Using t As New Timer() With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If antes.Contains(f) OrElse Not f.Modal Then Continue For
                                       antes.Add(f)
                                       Dim campo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                       textos.Add(f.Text & ": " & If(campo Is Nothing, f.GetType().Name, CStr(campo.GetValue(f))))
                                       If ventana IsNot Nothing AndAlso campo Is Nothing Then ventana(f)
                                       Dim pulsar As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) boton IsNot Nothing AndAlso b.Text = boton)
                                       If pulsar IsNot Nothing Then pulsar.PerformClick() Else f.Close()
                                   Next
                               End Sub
            t.Start()
            accion()
            t.Stop()
        End Using
        Return textos
    End Function

End Module
