Imports System.Data.SqlClient
Imports System.Reflection
Imports jalviTo
Imports Xunit

''' <summary>
''' The catalogs: the shared catalog pattern once per kind of key (frmTallas, keyed by an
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
            ' With a single supplier on file the form opens it; Limpiar starts a new one.
            proveedores.btnLimpiar.PerformClick()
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

    <Fact>
    Public Sub SupplierIsFoundUpdatedLinkedToAProductAndDeleted()
        Dim rfc As String = Unico("V").PadRight(12, "C"c).Substring(0, 12)
        Dim clave As String = Unico("W").Substring(0, 3)
        programa.Valor("INSERT INTO Paises (ClavePais, Pais) VALUES (@c, @c)", New SqlParameter("@c", clave))
        programa.Valor("INSERT INTO Estados (Descripcion, ClavePais, ClaveEstado) VALUES (@c, @c, @c)", New SqlParameter("@c", clave))
        Dim idProveedor As Integer = CInt(programa.Valor("INSERT INTO Proveedor (idEmpresa, idUsuario, Nombre, RFC, ClavePais, ClaveEstado) VALUES (@e, @u, @n, @r, @c, @c); SELECT SCOPE_IDENTITY()",
            New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@u", idUsuario), New SqlParameter("@n", "Proveedor " & rfc), New SqlParameter("@r", rfc), New SqlParameter("@c", clave)))
        Dim idProducto As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Precio) VALUES (@e, @i, @i, 10); SELECT SCOPE_IDENTITY()",
            New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@i", rfc)))

        Using proveedores As New frmProveedores
            proveedores.Show()
            Application.DoEvents()
            proveedores.txtNombre.Text = "Proveedor " & rfc
            proveedores.btnBuscar.PerformClick()
            Elegir(proveedores.dgProveedores, "RFC", rfc)
            proveedores.txtTelefonos.Text = "555 0202"
            Assert.Contains("Información guardada correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() proveedores.btnGuardar.PerformClick())))
            Assert.Equal("555 0202", programa.Valor("SELECT Telefonos FROM Proveedor WHERE idProveedor = @id", New SqlParameter("@id", idProveedor)))

            ' The product's suppliers are kept from the product, picking the supplier by its RFC.
            Using productos As New frmProductos
                productos.Show()
                Application.DoEvents()
                productos.txtIdentificador.Text = rfc
                productos.btnBuscar.PerformClick()
                Elegir(productos.dgProductos, "Identificador", rfc)
                Mensajes.Atendiendo(Sub() productos.btnProveedores.PerformClick(), ventana:=
                    Sub(f)
                        Dim enlace As frmProductoProveedor = CType(f, frmProductoProveedor)
                        enlace.txtProveedor.Text = rfc
                        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).
                            Invoke(enlace.dgProveedor, {New DataGridViewCellEventArgs(1, 0)})
                        enlace.btnGuardar.PerformClick()
                    End Sub)
                productos.Close()
            End Using
            Assert.Equal(idProveedor, CInt(programa.Valor("SELECT idProveedor FROM ProductoProveedor WHERE idProducto = @p", New SqlParameter("@p", idProducto))))

            Elegir(proveedores.dgProveedores, "RFC", rfc)
            Mensajes.Atendiendo(Sub() proveedores.btnEliminar.PerformClick(), "Yes")
            Assert.Equal(0, CInt(programa.Valor("SELECT COUNT(*) FROM Proveedor WHERE idProveedor = @id", New SqlParameter("@id", idProveedor))))
            proveedores.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The SAT and general catalogs: each saves a row typed in its fields, and refuses the same row
    ''' again by its named unique index (combos take their last entry).
    ''' </summary>
    <Theory>
    <InlineData("frmUnidadMedida", "txtClaveUnidadMedida txtUnidadMedida", "UnidadMedida", "UnidadMedida", "Unidad de medida existe.")>
    <InlineData("frmTipoProducto", "txtDescripcion", "TipoProducto", "Descripcion", "Familia existe.")>
    <InlineData("frmCondicionesPago", "txtCondicionesPago", "CondicionesPago", "CondicionesPago", "Condición de pago existe.")>
    <InlineData("frmGiroComercial", "txtGiroComercial", "GiroComercial", "GiroComercial", "Giro comercial existe.")>
    <InlineData("frmTipoGasto", "txtTipoGasto", "TipoGasto", "TipoGasto", "Tipo de gasto existe.")>
    <InlineData("frmColores", "txtColor", "Colores", "Color", "Color existe.")>
    <InlineData("frmMotivoDescuento", "txtMotivoDescuento", "MotivoDescuento", "MotivoDescuento", "MotivoDescuento existe.")>
    <InlineData("frmAlmacenes", "txtAlmacen txtDireccion", "Almacenes", "Almacen", "Almacén existe.")>
    <InlineData("frmCategoriaClienteObservacioneso", "txtCategoria txtDescripcionCategoria cbEstatus", "CategoriaClienteObservaciones", "Categoria", "Categoría existe.")>
    <InlineData("frmNominaBanco", "txtClaveBanco txtBanco", "NOMINA_Banco", "ClaveBanco", "Banco existe.")>
    <InlineData("frmEstados", "txtClaveEstado txtDescripcion cbPais", "Estados", "ClaveEstado", "Estado existe.")>
    <InlineData("frmMonedas", "txtAbreviatura txtDescripcion", "Monedas", "Abreviatura", "Moneda existe.")>
    <InlineData("frmClaveProdServ", "txtClaveProdServ txtDescripcionClaveProdServ", "ClaveProdServ", "ClaveProdServ", "Clave existe.")>
    <InlineData("frmEntidadesFederativas", "txtClaveEntidadFederativa txtEntidadFederativa", "EntidadFederativa", "ClaveEntidadFederativa", "Entidad federativa existe.")>
    <InlineData("frmRegimenFiscal", "txtClaveRegimenFiscal txtRegimenFiscal", "RegimenFiscal", "ClaveRegimenFiscal", "Régimen fiscal existe.")>
    <InlineData("frmMetodoPago33", "txtClaveMetodoPago txtMetodoPago", "MetodoPago33", "ClaveMetodoPago", "Método de pago existe.")>
    <InlineData("frmFormaPago33", "txtClaveFormaPago txtFormaPago", "FormaPago33", "ClaveFormaPago", "Forma de pago existe.")>
    <InlineData("frmUsoCFDi", "txtClaveUsoCFDi txtUsoCFDi cbPersonaMoral", "CatalogoUsoCFDi", "ClaveUsoCFDi", "Uso CFDI existe.")>
    <InlineData("frmTipoRelacion", "txtClaveTipoRelacion txtTipoRelacion", "CatalogoTipoRelacion", "ClaveTipoRelacion", "Tipo de relación existe.")>
    Public Sub CatalogSavesARowAndRefusesItAgainByItsIndex(ByVal forma As String, ByVal campos As String, ByVal tabla As String, ByVal columna As String, ByVal mensaje As String)
        Dim valor As String = Unico("K")
        Using catalogo As Form = CType(Activator.CreateInstance(GetType(frmTallas).Assembly.GetType("jalviTo." & forma)), Form)
            catalogo.Show()
            Application.DoEvents()
            For vez As Integer = 1 To 2
                Dim limpiar As Control = catalogo.Controls.Find("btnLimpiar", True).FirstOrDefault()
                If limpiar IsNot Nothing Then CType(limpiar, Button).PerformClick()
                For Each campo As String In campos.Split(" "c)
                    Dim control As Control = catalogo.Controls.Find(campo, True).Single()
                    Dim lista As ComboBox = TryCast(control, ComboBox)
                    If lista Is Nothing Then control.Text = valor Else lista.SelectedIndex = lista.Items.Count - 1
                Next
                Dim boton As Button = CType(catalogo.Controls.Find("btnGuardar", True).Single(), Button)
                Dim avisos As String = String.Join("|", Mensajes.Atendiendo(Sub() boton.PerformClick()))
                If vez = 1 Then Assert.DoesNotContain("rror", avisos) Else Assert.Contains(mensaje, avisos)
                Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM " & tabla & " WHERE " & columna & " = @v", New SqlParameter("@v", valor))))
            Next
            catalogo.Close()
        End Using
    End Sub

    <Fact>
    Public Sub StatesGridListsEveryCountryAfterASave()
        Dim clave As String = Unico("G")
        Using estados As New frmEstados
            estados.Show()
            Application.DoEvents()
            estados.txtClaveEstado.Text = clave
            estados.txtDescripcion.Text = clave
            estados.cbPais.SelectedIndex = estados.cbPais.Items.Count - 1
            Assert.DoesNotContain("rror", String.Join("|", Mensajes.Atendiendo(Sub() estados.btnGuardar.PerformClick())))
            ' Guardar ends with Limpiar and Buscar: the country goes back to "..Pais..", which filters nothing.
            Assert.Equal(CInt(programa.Valor("SELECT COUNT(*) FROM Estados")), estados.dgEstados.RowCount)
            estados.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ProductListPricesFollowThePurchasePriceAndAPriceTypedWithVatIsStoredWithout()
        Dim codigo As String = Unico("LP")
        Dim unidad As Integer = CInt(programa.Valor("INSERT INTO UnidadMedida (ClaveUnidadMedida, UnidadMedida) VALUES (@c, @c); SELECT SCOPE_IDENTITY()", New SqlParameter("@c", codigo)))
        Dim factor As Decimal = 1D + CDec(programa.Valor("SELECT dbo.fnIvaVigente(@e)", New SqlParameter("@e", DatosEmpresa.idEmpresa))) / 100D
        Using productos As New frmProductos
            productos.Show()
            Application.DoEvents()
            productos.txtIdentificador.Text = codigo
            productos.txtProducto.Text = "Producto " & codigo
            productos.cbUnidadMedida.SelectedValue = unidad
            productos.txtPrecioCompra.Text = "80"
            Salir(productos.txtPrecioCompra)
            productos.txtPrecioPorcientoUtilidad.Text = "50"
            Salir(productos.txtPrecioPorcientoUtilidad)
            productos.txtPorcentajePrecio2.Text = "25"
            Salir(productos.txtPorcentajePrecio2)
            Assert.Equal("120.00", productos.txtPrecio.Text)
            Assert.Equal((100D * factor).ToString("0.00"), productos.txtPrecioMayoristaCon.Text)
            Assert.Contains("Producto guardado correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() productos.btnGuardar.PerformClick())))
            Assert.Equal(120D, CDec(programa.Valor("SELECT Precio FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo))))
            Assert.Equal(100D, CDec(programa.Valor("SELECT PrecioMayorista FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo))))
            Assert.Equal(25D, CDec(programa.Valor("SELECT PorcentajePrecio2 FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo))))

            ' The saved product stays loaded; its price is retyped with VAT.
            productos.txtPrecioConIVA.Text = (150D * factor).ToString("0.00")
            Salir(productos.txtPrecioConIVA)
            Assert.Contains("Producto guardado correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() productos.btnGuardar.PerformClick())))
            productos.Close()
        End Using
        Assert.Equal(150D, Math.Round(CDec(programa.Valor("SELECT Precio FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo))), 2))
        Assert.Equal(Math.Round(150D * factor, 2), CDec(programa.Valor("SELECT PrecioConIVA FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo))))
    End Sub

    <Fact>
    Public Sub AChangedSalePriceShowsInItsHistoryWithTheUser()
        Dim codigo As String = Unico("HP")
        Dim unidad As Integer = CInt(programa.Valor("INSERT INTO UnidadMedida (ClaveUnidadMedida, UnidadMedida) VALUES (@c, @c); SELECT SCOPE_IDENTITY()", New SqlParameter("@c", codigo)))
        Dim historia As New List(Of String)
        Using productos As New frmProductos
            productos.Show()
            Application.DoEvents()
            productos.txtIdentificador.Text = codigo
            productos.txtProducto.Text = "Producto " & codigo
            productos.cbUnidadMedida.SelectedValue = unidad
            For Each precio As String In {"40.00", "46.40"}
                productos.txtPrecio.Text = precio
                Salir(productos.txtPrecio)
                Assert.Contains("Producto guardado correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() productos.btnGuardar.PerformClick())))
            Next
            Mensajes.Atendiendo(Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(productos.txtPrecioConIVA, {EventArgs.Empty}),
                ventana:=Sub(f) historia.AddRange(CType(f, frmHistoricoPrecioVenta).dgHistorico.Rows.Cast(Of DataGridViewRow)().
                    Select(Function(r) CDec(r.Cells("PrecioAnterior").Value).ToString("0.00") & " > " & CDec(r.Cells("PrecioNuevo").Value).ToString("0.00") & " " & CStr(r.Cells("Usuario").Value))))
            productos.Close()
        End Using
        Dim usuario As String = CStr(programa.Valor("SELECT NombreCompleto FROM Usuarios WHERE idUsuario = @u", New SqlParameter("@u", idUsuario)))
        Assert.Equal({"40.00 > 46.40 " & usuario}, historia)
    End Sub

    <Fact>
    Public Sub AChangedWholesalePriceShowsInItsHistory()
        Dim codigo As String = Unico("HM")
        programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Precio, PrecioMayorista) VALUES (@e, @c, @c, 10, 8); UPDATE Productos SET PrecioMayorista = 9 WHERE Identificador = @c",
                       New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@c", codigo))
        Dim historia As New List(Of String)
        Using productos As New frmProductos
            productos.Show()
            Application.DoEvents()
            productos.txtIdentificador.Text = codigo
            productos.btnBuscar.PerformClick()
            Elegir(productos.dgProductos, "Identificador", codigo)
            ' Double click on the wholesale price opens its history, with no message.
            Dim abiertos = Mensajes.Atendiendo(Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(productos.txtPrecioMayoristaCon, {EventArgs.Empty}),
                ventana:=Sub(f)
                             historia.AddRange(CType(f, frmHistoricoPrecioMayoreo).dgHistorico.Rows.Cast(Of DataGridViewRow)().
                                 Select(Function(r) CDec(r.Cells("PrecioAnterior").Value).ToString("0.00") & " > " & CDec(r.Cells("PrecioNuevo").Value).ToString("0.00")))
                             ' A message in its Load would keep it open past the helper's Close: it closes once its own loop runs.
                             f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                         End Sub)
            Assert.Equal({"frmHistoricoPrecioMayoreo"}, abiertos.Select(Function(m) m.Substring(m.LastIndexOf(" ") + 1)).ToArray())
            productos.Close()
        End Using
        Assert.Equal({"8.00 > 9.00"}, historia)
    End Sub

    <Fact>
    Public Sub SupplierReportsOpenForTheSupplierFromItsRow()
        Dim rfc As String = Unico("X").PadRight(12, "D"c).Substring(0, 12)
        Dim id As Integer = CInt(programa.Valor("INSERT INTO Proveedor (idEmpresa, idUsuario, Nombre, RFC) VALUES (@e, @u, @r, @r); SELECT SCOPE_IDENTITY()",
                                                New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@u", idUsuario), New SqlParameter("@r", rfc)))
        Using proveedores As New frmProveedores
            proveedores.Show()
            Application.DoEvents()
            proveedores.txtNombre.Text = rfc
            proveedores.btnBuscar.PerformClick()
            Dim fila As Integer = proveedores.dgProveedores.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("RFC").Value) = rfc).Index
            ' The row's "Compras" button opens the supplier's reports.
            Assert.Equal({"frmReportesProveedor"}, Mensajes.Atendiendo(Sub() GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).
                Invoke(proveedores.dgProveedores, {New DataGridViewCellEventArgs(0, fila)})).Select(Function(m) m.Substring(m.LastIndexOf(" ") + 1)).ToArray())
        End Using
        ' Each of its links opens its report of the supplier.
        Using reportes As New frmReportesProveedor(id, rfc)
            reportes.Show()
            Application.DoEvents()
            Dim abiertos As New List(Of String)
            For Each enlace As LinkLabel In {reportes.lblReporteFacturasRecibidas, reportes.lblReporteFacturasPorPagar, reportes.lblReporteMovimientos}
                abiertos.AddRange(Mensajes.Atendiendo(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).
                    Invoke(enlace, {New LinkLabelLinkClickedEventArgs(enlace.Links(0))})))
            Next
            Assert.Equal({"frmImprimirReportefacturasProveedor", "frmImprimirReporteFacturasPorPagar", "frmImprimirReporteMovimientosProveedor"},
                         abiertos.Select(Function(m) m.Substring(m.LastIndexOf(" ") + 1)).ToArray())
            reportes.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ProductKeepsItsExtraBarcodes()
        Dim codigo As String = Unico("CB")
        Dim idProducto As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Precio) VALUES (@e, @c, @c, 10); SELECT SCOPE_IDENTITY()",
            New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@c", codigo)))
        Using productos As New frmProductos
            productos.Show()
            Application.DoEvents()
            productos.txtIdentificador.Text = codigo
            productos.btnBuscar.PerformClick()
            Elegir(productos.dgProductos, "Identificador", codigo)
            Mensajes.Atendiendo(Sub() productos.btnCodigos.PerformClick(), ventana:=
                Sub(f)
                    Dim codigos As frmProductoCodigo = CType(f, frmProductoCodigo)
                    For Each barras As String In {"750" & codigo, "751" & codigo}
                        codigos.txtCodigoDeBarras.Text = barras
                        codigos.btnGuardar.PerformClick()
                    Next
                End Sub)
            productos.Close()
        End Using
        Assert.Equal(2, CInt(programa.Valor("SELECT COUNT(*) FROM ProductoCodigo WHERE idProducto = @p AND CodigoDeBarras LIKE '75%'", New SqlParameter("@p", idProducto))))
    End Sub

    <Fact>
    Public Sub ProductCostsAddUpToItsPurchasePrice()
        Dim codigo As String = Unico("PC")
        programa.Valor("INSERT INTO TipoGasto (TipoGasto) VALUES (@t)", New SqlParameter("@t", codigo))
        programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Precio, PrecioCompra) VALUES (@e, @c, @c, 500, 0)",
                       New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@c", codigo))
        ' The menu opens the form's default instance, which the costs dialog saves the price through.
        Dim productos As frmProductos = jalviTo.My.MyProject.Forms.frmProductos
        productos.Show()
        Application.DoEvents()
        productos.txtIdentificador.Text = codigo
        productos.btnBuscar.PerformClick()
        Elegir(productos.dgProductos, "Identificador", codigo)
        Mensajes.Atendiendo(Sub() productos.btnCostos.PerformClick(), ventana:=
            Sub(f)
                Dim costos As frmProductoCostos = CType(f, frmProductoCostos)
                For Each importe As String In {"150", "82"}
                    costos.cbTipoGasto.SelectedIndex = costos.cbTipoGasto.FindStringExact(codigo)
                    costos.txtPrecioImporte.Text = importe
                    costos.btnGuardar.PerformClick()
                Next
                costos.btnActualizar.PerformClick()
            End Sub)
        productos.Close()
        Assert.Equal(232D, CDec(programa.Valor("SELECT SUM(PC.Importe) FROM ProductosCostos PC INNER JOIN Productos P ON P.idProducto = PC.idProducto WHERE P.Identificador = @c", New SqlParameter("@c", codigo))))
        ' The costs include VAT: the purchase price is their total without it.
        Assert.Equal(200D, Math.Round(CDec(programa.Valor("SELECT PrecioCompra FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo))), 2))
    End Sub

    <Fact>
    Public Sub ProductSubFamilyIsAddedForTheChosenFamilyOnceAndListedInTheProduct()
        Dim familia As String = Unico("F")
        Dim id As Integer = CInt(programa.Valor("INSERT INTO TipoProducto (Descripcion, idEmpresa) VALUES (@d, @e); SELECT SCOPE_IDENTITY()",
            New SqlParameter("@d", familia), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        Using productos As New frmProductos
            productos.Show()
            Application.DoEvents()
            productos.cbTipoProducto.SelectedValue = id
            Dim avisos As New List(Of String)
            Mensajes.Atendiendo(Sub() productos.btnSubFamilia.PerformClick(), ventana:=
                Sub(f)
                    Dim catalogo As frmTipoProductoDetalle = CType(f, frmTipoProductoDetalle)
                    For vez As Integer = 1 To 2
                        catalogo.txtTipoProductoDetalle.Text = "Sub " & familia
                        avisos.AddRange(Mensajes.Atendiendo(Sub() catalogo.btnGuardar.PerformClick()))
                    Next
                End Sub)
            Assert.Equal({"Sub familia existe."}, avisos.Select(Function(m) m.Substring(m.IndexOf(": ") + 2)).ToArray())
            Assert.Equal({"Sub " & familia}, productos.cbTipoProductoDetalle.Items.Cast(Of DataRowView)().Skip(1).Select(Function(r) CStr(r("TipoProductoDetalle"))).ToArray())
            productos.Close()
        End Using
        Assert.Equal(id, CInt(programa.Valor("SELECT idTipoProducto FROM TipoProductoDetalle WHERE TipoProductoDetalle = @s", New SqlParameter("@s", "Sub " & familia))))
    End Sub

    <Fact>
    Public Sub ProductExtrasOpenForTheProductAndItsPackageKeepsTheProductsTypedByCode()
        Dim codigo As String = Unico("EX")
        Dim idProducto As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Precio) VALUES (@e, @c, @c, 10); SELECT SCOPE_IDENTITY()",
            New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@c", codigo)))
        Dim idHijo As Integer = CInt(programa.Valor("INSERT INTO Productos (idEmpresa, Identificador, Producto, Precio) VALUES (@e, @c, @c, 4); SELECT SCOPE_IDENTITY()",
            New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@c", codigo & "H")))
        programa.Valor("INSERT INTO ProductosDetalle (idProducto, Serie, ACTIVO) VALUES (@p, 'S1', 1)", New SqlParameter("@p", idProducto))
        Using productos As New frmProductos
            productos.Show()
            Application.DoEvents()
            productos.txtIdentificador.Text = codigo
            productos.btnBuscar.PerformClick()
            Elegir(productos.dgProductos, "Identificador", codigo)
            Dim abiertos As New List(Of String)
            Dim ventana As Action(Of Form) = Sub(f) abiertos.Add(If(TypeOf f Is frmProductoExtras, CType(f, frmProductoExtras).Label9.Text, CType(f, frmBuscaTallasColores).txtIdentificador.Text))
            For Each boton As Telerik.WinControls.UI.RadButton In {productos.btnSimilares, productos.btnPresentaciones, productos.btnPromociones, productos.btnPaquete, productos.btnLotes, productos.btnSeries, productos.btnTallaColor}
                Mensajes.Atendiendo(Sub() boton.PerformClick(), ventana:=ventana)
            Next
            ' A double click on the stock of a product kept by series shows them.
            Mensajes.Atendiendo(Sub() GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(productos.txtExistencia, {EventArgs.Empty}), ventana:=ventana)
            Assert.Equal({"Similares", "Presentaciones", "Promociones", "Paquete", "Lotes", "Series"}.Select(Function(k) k & ": " & codigo).Concat({codigo, "Series: " & codigo}), abiertos)

            ' The package's products are typed by their code; an unknown one is refused.
            Dim avisos As New List(Of String)
            Mensajes.Atendiendo(Sub() productos.btnPaquete.PerformClick(), ventana:=
                Sub(f)
                    Dim paquete As frmProductoExtras = CType(f, frmProductoExtras)
                    For Each hijo As String In {"NO" & codigo, codigo & "H"}
                        paquete.txtCodigo.Text = hijo
                        paquete.txtCampo1.Text = "3"
                        avisos.AddRange(Mensajes.Atendiendo(Sub() paquete.btnGuardar.PerformClick()))
                    Next
                End Sub)
            Assert.Contains("Producto no existe.", String.Join("|", avisos))
            productos.Close()
        End Using
        Assert.Equal(3D, CDec(programa.Valor("SELECT Cantidad FROM ProductoPaquete WHERE idProducto = @p AND idProductoHijo = @h", New SqlParameter("@p", idProducto), New SqlParameter("@h", idHijo))))
        Assert.Equal(1, CInt(programa.Valor("SELECT COUNT(*) FROM ProductoPaquete WHERE idProducto = @p", New SqlParameter("@p", idProducto))))
    End Sub

    <Fact>
    Public Sub ProductCodeIsRefusedTwiceInTheCompanyButKeptByAnotherWarehouse()
        Dim codigo As String = Unico("HAR")
        Dim unidad As Integer = CInt(programa.Valor("INSERT INTO UnidadMedida (ClaveUnidadMedida, UnidadMedida) VALUES (@c, @c); SELECT SCOPE_IDENTITY()", New SqlParameter("@c", codigo)))
        ' Each warehouse keeps its own row of a product (frmTransferenciasAlmacen).
        Dim almacen As Integer = CInt(programa.Valor("INSERT INTO Almacenes (Almacen, idEmpresa) VALUES (@c, @e); SELECT SCOPE_IDENTITY()", New SqlParameter("@c", codigo), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa))))
        programa.Valor("INSERT INTO Productos (idEmpresa, idAlmacen, Identificador, Producto, Precio) VALUES (@e, @a, @c, @c, 10)",
            New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)), New SqlParameter("@a", almacen), New SqlParameter("@c", codigo))
        Using productos As New frmProductos
            productos.Show()
            Application.DoEvents()
            For Each esperado As String In {"Producto guardado correctamente.", "Identificador de producto ya existe."}
                productos.btnLimpiar.PerformClick()
                productos.txtIdentificador.Text = codigo
                productos.txtProducto.Text = "Producto " & codigo
                productos.cbUnidadMedida.SelectedValue = unidad
                productos.txtPrecio.Text = "10"
                Assert.Contains(esperado, String.Join("|", Mensajes.Atendiendo(Sub() productos.btnGuardar.PerformClick())))
            Next
            productos.Close()
        End Using
        Assert.Equal(2, CInt(programa.Valor("SELECT COUNT(*) FROM Productos WHERE Identificador = @c AND idEmpresa = @e", New SqlParameter("@c", codigo), New SqlParameter("@e", CInt(DatosEmpresa.idEmpresa)))))
    End Sub

    <Fact>
    Public Sub ProductIepsRateGivesItsAmountAndThePricesWithTaxesAndFieldsAreCheckedOnLeaving()
        Dim codigo As String = Unico("IE")
        Dim unidad As Integer = CInt(programa.Valor("INSERT INTO UnidadMedida (ClaveUnidadMedida, UnidadMedida) VALUES (@c, @c); SELECT SCOPE_IDENTITY()", New SqlParameter("@c", codigo)))
        Dim factor As Decimal = 1D + CDec(programa.Valor("SELECT dbo.fnIvaVigente(@e)", New SqlParameter("@e", DatosEmpresa.idEmpresa))) / 100D
        Using productos As New frmProductos
            productos.Show()
            Application.DoEvents()
            productos.txtIdentificador.Text = codigo
            productos.txtProducto.Text = "Producto " & codigo
            productos.cbUnidadMedida.SelectedValue = unidad
            productos.txtPrecio.Text = "100"
            productos.cbPorcientoIEPS.Text = "8"
            Salir(productos.cbPorcientoIEPS)
            Assert.Equal("8.00", productos.txtIEPS.Text)
            Assert.Equal((108D * factor).ToString("0.00"), productos.txtPrecioConIVA.Text)
            ' An amount typed gives its rate.
            productos.txtIEPS.Text = "6"
            Salir(productos.txtIEPS)
            Assert.Equal("6", productos.cbPorcientoIEPS.Text)
            Assert.Equal((106D * factor).ToString("0.00"), productos.txtPrecioConIVA.Text)

            productos.txtPrecioPorcentajeDescuento.Text = "150"
            Salir(productos.txtPrecioPorcentajeDescuento)
            Assert.Equal("0", productos.txtPrecioPorcentajeDescuento.Text)
            productos.txtFechaCaducidad.Text = "31022020"
            Assert.Contains("Formato de fecha no válido.", String.Join("|", Mensajes.Atendiendo(Sub() Salir(productos.txtFechaCaducidad))))

            Assert.Contains("Producto guardado correctamente.", String.Join("|", Mensajes.Atendiendo(Sub() productos.btnGuardar.PerformClick())))
            productos.Close()
        End Using
        Assert.Equal(6D, CDec(programa.Valor("SELECT PorcientoIEPS FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo))))
        Assert.Equal(6D, CDec(programa.Valor("SELECT IEPS FROM Productos WHERE Identificador = @c", New SqlParameter("@c", codigo))))
    End Sub

    ''' <summary>Leaves a field, as a user tabbing out of it.</summary>
    Friend Shared Sub Salir(ByVal campo As Control)
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(campo, {EventArgs.Empty})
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
