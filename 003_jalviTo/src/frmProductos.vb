Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' The products' catalog: the grid lists the company's Productos rows, a row picked in the grid loads
''' into the pages of TabControlProductos, and Guardar inserts a new product (strOptType empty) or
''' updates the loaded one (strOptType "U"). Other forms open it as a search dialog and read
''' txtIdentificador back; frmProductoCostos saves through hsFields and strTableName.
''' </summary>
Partial Public Class frmProductos

    Friend strTableName As String = "Productos"
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name: {column in Productos, role, type, name of the tab page that holds the
    ''' control}, the form UpdateItemLocal reads. The combos are "M": each always holds a value.
    ''' </summary>
    Friend hsFields As New Dictionary(Of String, String())
    Public HuboCambios As Boolean
    Private cargando As Boolean
    ''' <summary>
    ''' The VAT rate in force for the company (dbo.fnIvaVigente), in percent.
    ''' </summary>
    Private PorcentajeIVA As Decimal

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 0

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The list prices 2 to 20: each price box, the box that shows it with VAT and its percentage
    ''' over the purchase price.
    ''' </summary>
    Private Function Precios() As List(Of TextBox())
        Dim lista As New List(Of TextBox()) From {New TextBox() {txtPrecioMayorista, txtPrecioMayoristaCon, txtPorcentajePrecio2}}
        For n As Integer = 3 To 20
            Dim pagina As Control = tbPrecios
            lista.Add(New TextBox() {pagina.Controls("txtPrecio" & n), pagina.Controls("txtPrecio" & n & "Con"), pagina.Controls("txtPorcentajePrecio" & n)})
        Next
        Return lista
    End Function

    Private Sub frmProductos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargando = True
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        FillTipoProducto(cbTipoProducto)
        FillTipoProductoDetalle(cbTipoProductoDetalle, "0")
        FillUnidadMedida(cbUnidadMedida)
        FillAplicaIVA(cbAplicaIVA)
        FillEstatus(cbEstatus)
        FillMonedas(cbMoneda)
        FillAlmacenes(cbAlmacen)
        FillSiNo(cbFacturable)
        FillSiNo(cbTienePredial)
        Using conn As New SqlConnection(StringConection)
            PorcentajeIVA = CDec(datos.LoadDataSet("SELECT dbo.fnIvaVigente(@idEmpresa)", {New SqlParameter("@idEmpresa", DatosEmpresa.idEmpresa)}, conn).Rows(0)(0))
        End Using

        Dim principal As String = tbPrincipal.Name, paginaPrecios As String = tbPrecios.Name
        Dim adicionales As String = tbAdicionales.Name, ubicacion As String = tbUbicacion.Name
        hsFields.Clear()
        hsFields.Add("txtidProducto", {"idProducto", "KA", "N", principal})
        hsFields.Add("txtidEmpresa", {"idEmpresa", "M", "N", principal})
        hsFields.Add("txtidUsuario", {"idUsuario", "", "N", principal})
        hsFields.Add("txtIdentificador", {"Identificador", "M", "V", principal})
        hsFields.Add("txtProducto", {"Producto", "M", "V", principal})
        For Each campo As String In {"Producto2", "CodigoDeBarras", "ClaveProdServ", "Modelo"}
            hsFields.Add("txt" & campo, {campo, "", "V", principal})
        Next
        hsFields.Add("txtPrecio", {"Precio", "M", "N", principal})
        hsFields.Add("txtPrecioConIVA", {"PrecioConIVA", "", "N", principal})
        hsFields.Add("txtIEPS", {"IEPS", "", "N", principal})
        hsFields.Add("txtPrecioPorcientoIEPS", {"PorcientoIEPS", "", "N", principal})
        hsFields.Add("txtExistencia", {"Existencia", "", "N", principal})
        hsFields.Add("cbAplicaIVA", {"AplicaIVA", "M", "N", principal})
        hsFields.Add("cbTipoProducto", {"idTipoProducto", "M", "N", principal})
        ' After the family, whose change refills the subfamilies.
        hsFields.Add("cbTipoProductoDetalle", {"idTipoProductoDetalle", "M", "N", principal})
        hsFields.Add("cbUnidadMedida", {"idUnidadMedida", "M", "N", principal})
        hsFields.Add("cbEstatus", {"Estatus", "M", "V", principal})
        For Each precio As TextBox() In Precios()
            hsFields.Add(precio(0).Name, {CStr(precio(0).Tag), "", "N", paginaPrecios})
            hsFields.Add(precio(2).Name, {CStr(precio(2).Tag), "", "N", paginaPrecios})
        Next
        For Each campo As String In {"PrecioCompra", "PrecioPorcientoUtilidad", "PrecioPorcentajeDescuento", "PrecioPorcentajeComision", "PrecioImporteComision", "Maximo", "Minimo", "Peso", "Puntos", "UnidadConversion", "RequiereReceta"}
            hsFields.Add("txt" & campo, {CStr(tbAdicionales.Controls("txt" & campo).Tag), "", "N", adicionales})
        Next
        hsFields.Add("txtPedimento", {"Pedimento", "", "V", adicionales})
        hsFields.Add("cbMoneda", {"idMoneda", "M", "N", adicionales})
        hsFields.Add("cbAlmacen", {"idAlmacen", "M", "N", adicionales})
        hsFields.Add("cbFacturable", {"Facturable", "M", "N", adicionales})
        hsFields.Add("cbTienePredial", {"TienePredial", "M", "N", adicionales})
        For Each campo As String In {"UbicacionDescripcion", "UbicacionFila", "UbicacionNivel", "UbicacionPasillo"}
            hsFields.Add("txt" & campo, {campo, "", "V", ubicacion})
        Next

        ' Read-only, but it takes the double click that details the stock.
        txtExistencia.Enabled = True

        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
        cargando = False
        HuboCambios = False
    End Sub

    Private Sub CargarFila(ByVal fila As Integer)
        Try
            cargando = True
            dgProductos.CurrentCell = dgProductos.Rows(fila).Cells("Producto")
            dgProductos.Rows(fila).Selected = True
            FillControlsOnSelectRowLocal(dgProductos, hsFields, TabControlProductos)
            chkRequiereReceta.Checked = txtRequiereReceta.Text = "1"
            cbPorcientoIEPS.Text = Format(Val(txtPrecioPorcientoIEPS.Text), "0.######")
            ' The grid shows no column for the image bytes; they are read from the bound row.
            Dim imagen As Object = CType(dgProductos.Rows(fila).DataBoundItem, DataRowView)("Imagen")
            PictureImagen.Image = If(TypeOf imagen Is Byte(), Image.FromStream(New IO.MemoryStream(CType(imagen, Byte()))), Nothing)
            CalcularConIVA()
            strOptType = "U"
            HuboCambios = False
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            cargando = False
        End Try
    End Sub

    Private Sub dgProductos_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgProductos.CellClick
        If e.RowIndex >= 0 And e.ColumnIndex <> Column1.Index Then CargarFila(e.RowIndex)
    End Sub

    Private Sub dgProductos_KeyUp(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyUp
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                If dgProductos.CurrentRow IsNot Nothing Then CargarFila(dgProductos.CurrentRow.Index)
        End Select
    End Sub

    ''' <summary>
    ''' Lists the company's products whose code, name, barcode, SAT key or model contain what is
    ''' typed in those boxes, of the chosen family if there is one.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New System.Text.StringBuilder("SELECT idProducto,Identificador,Producto,idEmpresa,Producto2,CodigoDeBarras,ClaveProdServ,Modelo,Pedimento,UbicacionDescripcion,UbicacionFila,UbicacionNivel,UbicacionPasillo,Imagen,")
                sql.Append("ISNULL(Estatus,'A') AS Estatus,ISNULL(AplicaIVA,1) AS AplicaIVA,ISNULL(idMoneda,1) AS idMoneda,ISNULL(Facturable,1) AS Facturable,")
                ' Numbers come back as 0, not NULL: a saved row is copied back into the grid's typed
                ' columns (UpdateGridRowLocal), where an empty text does not fit.
                Dim numeros As New List(Of String) From {"idUsuario", "idTipoProducto", "idTipoProductoDetalle", "idUnidadMedida", "idAlmacen", "TienePredial", "RequiereReceta", "Precio", "PrecioConIVA", "Existencia", "IEPS", "PorcientoIEPS", "PrecioCompra", "PorcientoUtilidad", "PorcentajeDescuento", "PorcentajeComision", "ImporteComision", "Maximo", "Minimo", "Peso", "Puntos", "UnidadConversion", "PrecioMayorista"}
                For n As Integer = 2 To 20
                    If n > 2 Then numeros.Add("Precio" & n)
                    numeros.Add("PorcentajePrecio" & n)
                Next
                sql.Append(String.Join(",", numeros.Select(Function(c) "ISNULL(" & c & ",0) AS " & c)))
                sql.Append(" FROM Productos WHERE idEmpresa = @idEmpresa")
                Dim parametros As New List(Of SqlParameter) From {New SqlParameter("@idEmpresa", DatosEmpresa.idEmpresa)}
                For Each campo As Control In New Control() {txtIdentificador, txtProducto, txtCodigoDeBarras, txtClaveProdServ, txtModelo}
                    If campo.Text.Trim.Length > 0 Then
                        sql.Append(" AND ").Append(campo.Tag).Append(" LIKE @").Append(campo.Tag)
                        parametros.Add(New SqlParameter("@" & campo.Tag, "%" & campo.Text.Trim & "%"))
                    End If
                Next
                If CLng(Val(cbTipoProducto.SelectedValue)) > 0 Then
                    sql.Append(" AND idTipoProducto = @idTipoProducto")
                    parametros.Add(New SqlParameter("@idTipoProducto", cbTipoProducto.SelectedValue))
                End If
                sql.Append(" ORDER BY Producto")
                dgProductos.DataSource = datos.LoadDataSet(sql.ToString, parametros.ToArray, conn)
                For Each columna As DataGridViewColumn In dgProductos.Columns
                    columna.Visible = columna Is Column1 OrElse {"Identificador", "Producto", "Precio", "PrecioConIVA", "Existencia", "CodigoDeBarras", "Modelo"}.Contains(columna.Name)
                Next
                dgProductos.Columns("Producto").Width = 300
                dgProductos.ClearSelection()
                Dim existencias = dgProductos.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDec(Val(r.Cells("Existencia").Value.ToString)))
                lblCantidadProductos.Text = "Productos: " & dgProductos.RowCount
                lblConExistencia.Text = "Con existencia: " & existencias.Count(Function(x) x > 0)
                lblEnceros.Text = "En ceros: " & existencias.Count(Function(x) x = 0)
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        cargando = True
        datos.AddItem(dgProductos, hsFields, New PaginasTab(TabControlProductos))
        ' Every combo is saved by its value, so each one goes back to its first entry.
        For Each lista As ComboBox In New ComboBox() {cbTipoProducto, cbTipoProductoDetalle, cbUnidadMedida, cbMoneda, cbAlmacen, cbTienePredial}
            If lista.Items.Count > 0 Then lista.SelectedIndex = 0
        Next
        cbAplicaIVA.SelectedValue = "1"
        cbFacturable.SelectedValue = "1"
        cbEstatus.SelectedValue = "A"
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtidUsuario.Text = idUsuario
        chkRequiereReceta.Checked = False
        cbPorcientoIEPS.Text = ""
        PictureImagen.Image = Nothing
        For Each precio As TextBox() In Precios()
            precio(1).Text = ""
        Next
        txtPrecioConIVA.Text = ""
        strOptType = String.Empty
        cargando = False
        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        txtRequiereReceta.Text = If(chkRequiereReceta.Checked, "1", "0")
        CalcularConIVA()
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, New PaginasTab(TabControlProductos), String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    txtidProducto.Text = "0"
                    datos.CreateItem(hsFields, strTableName, New PaginasTab(TabControlProductos), conn)
                    ' The search by the saved code and name lists the new product; the highest id is it.
                    Dim imagen As Image = PictureImagen.Image
                    btnBuscar.PerformClick()
                    Dim nueva As Integer = 0
                    For i As Integer = 1 To dgProductos.RowCount - 1
                        If CInt(dgProductos.Rows(i).Cells("idProducto").Value) > CInt(dgProductos.Rows(nueva).Cells("idProducto").Value) Then nueva = i
                    Next
                    CargarFila(nueva)
                    PictureImagen.Image = imagen
                Else
                    UpdateItemLocal(dgProductos, hsFields, strTableName, TabControlProductos, conn, DatosEmpresa.Nombre)
                End If
                Using cmd As New SqlCommand("UPDATE Productos SET Imagen = @Imagen WHERE idProducto = @idProducto", conn)
                    Dim imagen As Byte() = Nothing
                    If PictureImagen.Image IsNot Nothing Then
                        Using datosImagen As New IO.MemoryStream
                            PictureImagen.Image.Save(datosImagen, Imaging.ImageFormat.Png)
                            imagen = datosImagen.ToArray
                        End Using
                    End If
                    cmd.Parameters.Add("@Imagen", SqlDbType.Image).Value = If(imagen, CObj(DBNull.Value))
                    cmd.Parameters.AddWithValue("@idProducto", CInt(txtidProducto.Text))
                    conn.Open()
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            HuboCambios = False
            datos.ShowMessage("Producto guardado correctamente.", DatosEmpresa.Nombre)
        Catch ex As Exception
            ' A code already used in the company breaks the unique index named here.
            If InStr(ex.Message, "idx_ProductoIdentificador") > 0 Then
                datos.ShowErrorMessage("Identificador de producto ya existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            If DeleteItemLocal(dgProductos, hsFields, strTableName, conn, DatosEmpresa.Nombre) = 1 Then btnLimpiar.PerformClick()
        End Using
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ExportToXML(dgProductos)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Esc also lands here because btnCerrar is the CancelButton.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If
        Me.Close()
    End Sub

#Region "Catálogos"

    Private Sub btnTipoProducto_Click(sender As Object, e As EventArgs) Handles btnTipoProducto.Click
        Dim familia As Object = cbTipoProducto.SelectedValue
        Using catalogo As New frmTipoProducto
            catalogo.StartPosition = FormStartPosition.CenterScreen
            catalogo.ShowDialog()
        End Using
        FillTipoProducto(cbTipoProducto)
        cbTipoProducto.SelectedValue = familia
    End Sub

    Private Sub btnUnidadMedida_Click(sender As Object, e As EventArgs) Handles btnUnidadMedida.Click
        ld_idUnidadMedida = ""
        Using catalogo As New frmUnidadMedida
            catalogo.StartPosition = FormStartPosition.CenterScreen
            catalogo.ShowDialog()
        End Using
        ' The unit picked in the catalog is chosen here, as frmCapturaUnidadMedida does.
        FillUnidadMedida(cbUnidadMedida)
        If ld_idUnidadMedida <> "" Then cbUnidadMedida.SelectedValue = CInt(ld_idUnidadMedida)
    End Sub

    Private Sub btnAlmacen_Click(sender As Object, e As EventArgs) Handles btnAlmacen.Click
        Using catalogo As New frmAlmacenes
            catalogo.StartPosition = FormStartPosition.CenterScreen
            catalogo.ShowDialog()
        End Using
        FillAlmacenes(cbAlmacen)
    End Sub

    Private Sub btnBuscarClaveProdServ_Click(sender As Object, e As EventArgs) Handles btnBuscarClaveProdServ.Click
        ' frmClaveProdServ writes the key it selects into this form's txtClaveProdServ.
        Using catalogo As New frmClaveProdServ
            catalogo.StartPosition = FormStartPosition.CenterScreen
            catalogo.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The sub-families of the family chosen, kept in their catalog; the list is refilled keeping
    ''' the sub-family chosen.
    ''' </summary>
    Private Sub btnSubFamilia_Click(sender As Object, e As EventArgs) Handles btnSubFamilia.Click
        If Val(CStr(cbTipoProducto.SelectedValue)) = 0 Then
            datos.ShowErrorMessage("Seleccione familia.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim familia As String = cbTipoProducto.SelectedValue.ToString
        Dim subfamilia As Object = cbTipoProductoDetalle.SelectedValue
        Using catalogo As New frmTipoProductoDetalle(CInt(familia), cbTipoProducto.Text)
            catalogo.StartPosition = FormStartPosition.CenterScreen
            catalogo.ShowDialog()
        End Using
        FillTipoProductoDetalle(cbTipoProductoDetalle, familia)
        cbTipoProductoDetalle.SelectedValue = subfamilia
    End Sub

    Private Sub cbTipoProducto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTipoProducto.SelectedIndexChanged
        If cbTipoProducto.SelectedValue IsNot Nothing Then FillTipoProductoDetalle(cbTipoProductoDetalle, cbTipoProducto.SelectedValue.ToString)
    End Sub

    ''' <summary>
    ''' The history of the purchase price (also a double click on it), of the sale price with VAT
    ''' and of the wholesale price with VAT.
    ''' </summary>
    Private Sub Historico_Click(sender As Object, e As EventArgs) Handles btnHistoricoCostos.Click, txtPrecioCompra.DoubleClick, txtPrecioConIVA.DoubleClick, txtPrecioMayoristaCon.DoubleClick
        If txtidProducto.Text = "" Then Exit Sub
        Dim historico As Form
        If sender Is txtPrecioConIVA Then
            historico = New frmHistoricoPrecioVenta(txtidProducto.Text)
        ElseIf sender Is txtPrecioMayoristaCon Then
            historico = New frmHistoricoPrecioMayoreo(txtidProducto.Text)
        Else
            historico = New frmHistoricoPrecioCompra(txtidProducto.Text)
        End If
        historico.StartPosition = FormStartPosition.CenterScreen
        historico.ShowDialog()
    End Sub

    Private Sub btnOpenImagen_Click(sender As Object, e As EventArgs) Handles btnOpenImagen.Click
        OpenFileDialog1.Filter = "Imágenes|*.jpg;*.png;*.gif;*.bmp|Todos los Archivos|*.*"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureImagen.Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(OpenFileDialog1.FileName)))
            HuboCambios = True
        End If
    End Sub

    Private Sub PictureImagen_DoubleClick(sender As Object, e As EventArgs) Handles PictureImagen.DoubleClick
        If PictureImagen.Image Is Nothing Then Exit Sub
        Using imagen As New frmMostrarImagenProducto(PictureImagen.Image)
            imagen.StartPosition = FormStartPosition.CenterScreen
            imagen.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The product's extras: its forms, and the sizes and colours with their stock.
    ''' </summary>
    Private Sub btnExtras_Click(sender As Object, e As EventArgs) Handles btnCodigos.Click, btnCostos.Click, btnDocumentos.Click, btnProveedores.Click,
        btnSimilares.Click, btnPresentaciones.Click, btnPromociones.Click, btnPaquete.Click, btnLotes.Click, btnSeries.Click, btnTallaColor.Click
        If txtidProducto.Text = "" Then
            datos.ShowErrorMessage("Seleccione un producto.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim id As Integer = CInt(txtidProducto.Text)
        Dim extra As Form
        If sender Is btnCodigos Then
            extra = New frmProductoCodigo(id)
        ElseIf sender Is btnCostos Then
            extra = New frmProductoCostos(id, dgProductos.CurrentRow.Index, txtPrecioCompra.Text, txtPrecio.Text, txtPrecioPorcentajeComision.Text, txtPrecioImporteComision.Text)
        ElseIf sender Is btnDocumentos Then
            extra = New frmProductoDocumentos(id)
        ElseIf sender Is btnProveedores Then
            extra = New frmProductoProveedor(id)
        ElseIf sender Is btnTallaColor Then
            Dim tallas As New frmBuscaTallasColores
            tallas.txtIdentificador.Text = txtIdentificador.Text
            AddHandler tallas.Shown, Sub() tallas.btnBuscar.PerformClick()
            extra = tallas
        Else
            ' btnSimilares, btnPresentaciones ...: the kind is the button's name.
            extra = New frmProductoExtras(id, txtProducto.Text, CType(sender, Control).Name.Substring(3))
        End If
        extra.StartPosition = FormStartPosition.CenterScreen
        extra.ShowDialog()
    End Sub

    ''' <summary>
    ''' The Productos columns an import sheet may fill: those the form saves.
    ''' </summary>
    Private Function ColumnasImportar() As IEnumerable(Of String)
        Return hsFields.Values.Where(Function(campo) campo(1) <> "KA").Select(Function(campo) campo(0)).Except({"idEmpresa", "idUsuario"})
    End Function

    Private Sub tbImportar_Enter(sender As Object, e As EventArgs) Handles tbImportar.Enter
        ' The sheet being imported is shown over the grid while the page is open.
        dgImportar.Visible = True
        dgImportar.BringToFront()
    End Sub

    Private Sub tbImportar_Leave(sender As Object, e As EventArgs) Handles tbImportar.Leave
        dgImportar.Visible = False
    End Sub

    Private Sub btnImportar_Click(sender As Object, e As EventArgs) Handles btnImportar.Click
        Try
            AbrirHojaImportar(dgImportar, lblRutaArchivoExcel)
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnGuardarImportar_Click(sender As Object, e As EventArgs) Handles btnGuardarImportar.Click
        Try
            Dim importados As Integer = GuardarHojaImportar(dgImportar, strTableName, ColumnasImportar(), New Dictionary(Of String, Object) From {{"idEmpresa", DatosEmpresa.idEmpresa}, {"idUsuario", idUsuario}})
            datos.ShowMessage(importados & " productos importados.", DatosEmpresa.Nombre)
            btnBuscar.PerformClick()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GuardarPlantillaImportar(ColumnasImportar())
    End Sub

#End Region

#Region "Precios"

    ''' <summary>
    ''' 1 plus the VAT rate when the product bears VAT (AplicaIVA 1; 0 and the exempt -1 bear none).
    ''' </summary>
    Private Function FactorIVA() As Decimal
        Return 1D + If(Val(cbAplicaIVA.SelectedValue) = 1, PorcentajeIVA / 100D, 0D)
    End Function

    ''' <summary>
    ''' 1 plus the IEPS rate, times FactorIVA: VAT is paid on the price with its IEPS, as a purchase's
    ''' new products are priced (frmCompras).
    ''' </summary>
    Private Function FactorImpuestos() As Decimal
        Return (1D + CDec(Val(txtPrecioPorcientoIEPS.Text)) / 100D) * FactorIVA()
    End Function

    ''' <summary>
    ''' Shows every price with its taxes; the IEPS amount follows the price at its rate.
    ''' </summary>
    Private Sub CalcularConIVA()
        If Not cargando AndAlso Val(txtPrecioPorcientoIEPS.Text) <> 0 Then txtIEPS.Text = Format(Val(txtPrecio.Text) * Val(txtPrecioPorcientoIEPS.Text) / 100, "0.00")
        txtPrecioConIVA.Text = If(txtPrecio.Text.Trim = "", "", Format(Val(txtPrecio.Text) * FactorImpuestos(), "0.00"))
        For Each precio As TextBox() In Precios()
            precio(1).Text = If(precio(0).Text.Trim = "", "", Format(Val(precio(0).Text) * FactorImpuestos(), "0.00"))
        Next
    End Sub

    Private Sub Precio_Changed(sender As Object, e As EventArgs) Handles txtPrecio.Leave, txtPrecio.TextChanged, cbAplicaIVA.SelectedIndexChanged, txtPrecioMayorista.Leave, txtPrecioMayorista.TextChanged, txtPrecio3.TextChanged, txtPrecio4.TextChanged, txtPrecio5.TextChanged, txtPrecio6.TextChanged, txtPrecio7.TextChanged, txtPrecio8.TextChanged, txtPrecio9.TextChanged, txtPrecio10.TextChanged, txtPrecio11.TextChanged, txtPrecio12.TextChanged, txtPrecio13.TextChanged, txtPrecio14.TextChanged, txtPrecio15.TextChanged, txtPrecio16.TextChanged, txtPrecio17.TextChanged, txtPrecio18.TextChanged, txtPrecio19.TextChanged, txtPrecio20.TextChanged
        If hsFields.Count > 0 Then CalcularConIVA()
        If Not cargando Then HuboCambios = True
    End Sub

    ''' <summary>
    ''' A price typed with its taxes is stored without them.
    ''' </summary>
    Private Sub PrecioConIVA_Leave(sender As Object, e As EventArgs) Handles txtPrecioConIVA.Leave, txtPrecioMayoristaCon.Leave, txtPrecio3Con.Leave, txtPrecio4Con.Leave, txtPrecio5Con.Leave, txtPrecio6Con.Leave, txtPrecio7Con.Leave, txtPrecio8Con.Leave, txtPrecio9Con.Leave, txtPrecio10Con.Leave, txtPrecio11Con.Leave, txtPrecio12Con.Leave, txtPrecio13Con.Leave, txtPrecio14Con.Leave, txtPrecio15Con.Leave, txtPrecio16Con.Leave, txtPrecio17Con.Leave, txtPrecio18Con.Leave, txtPrecio19Con.Leave, txtPrecio20Con.Leave
        Dim conIVA As TextBox = CType(sender, TextBox)
        If conIVA.Text.Trim = "" Then Exit Sub
        Dim sinIVA As TextBox = If(conIVA Is txtPrecioConIVA, txtPrecio, Precios().First(Function(p) p(1) Is conIVA)(0))
        sinIVA.Text = Format(Val(conIVA.Text) / FactorImpuestos(), "0.000000")
        CalcularConIVA()
    End Sub

    ''' <summary>
    ''' A percentage of profit over the purchase price gives the price of its list.
    ''' </summary>
    Private Sub PorcentajePrecio_Leave(sender As Object, e As EventArgs) Handles txtPrecioPorcientoUtilidad.Leave, txtPorcentajePrecio2.Leave, txtPorcentajePrecio3.Leave, txtPorcentajePrecio4.Leave, txtPorcentajePrecio5.Leave, txtPorcentajePrecio6.Leave, txtPorcentajePrecio7.Leave, txtPorcentajePrecio8.Leave, txtPorcentajePrecio9.Leave, txtPorcentajePrecio10.Leave, txtPorcentajePrecio11.Leave, txtPorcentajePrecio12.Leave, txtPorcentajePrecio13.Leave, txtPorcentajePrecio14.Leave, txtPorcentajePrecio15.Leave, txtPorcentajePrecio16.Leave, txtPorcentajePrecio17.Leave, txtPorcentajePrecio18.Leave, txtPorcentajePrecio19.Leave, txtPorcentajePrecio20.Leave
        Dim porcentaje As TextBox = CType(sender, TextBox)
        If porcentaje.Text.Trim = "" Or Val(txtPrecioCompra.Text) = 0 Then Exit Sub
        Dim precio As TextBox = If(porcentaje Is txtPrecioPorcientoUtilidad, txtPrecio, Precios().First(Function(p) p(2) Is porcentaje)(0))
        precio.Text = Format(Val(txtPrecioCompra.Text) * (1 + Val(porcentaje.Text) / 100), "0.00")
        CalcularConIVA()
        txtPrecioUtilidad.Text = Format(Val(txtPrecio.Text) - Val(txtPrecioCompra.Text), "0.00")
    End Sub

    Private Sub txtPrecioCompra_Leave(sender As Object, e As EventArgs) Handles txtPrecioCompra.Leave
        ' The profit follows the purchase price.
        If Val(txtPrecioCompra.Text) = 0 Then Exit Sub
        txtPrecioUtilidad.Text = Format(Val(txtPrecio.Text) - Val(txtPrecioCompra.Text), "0.00")
        txtPrecioPorcientoUtilidad.Text = Format((Val(txtPrecio.Text) / Val(txtPrecioCompra.Text) - 1) * 100, "0")
    End Sub

    Private Sub Importe_Enter(sender As Object, e As EventArgs) Handles txtPrecio.Enter, txtPrecioCompra.Enter
        CType(sender, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' The IEPS rate (in percent, PorcientoIEPS) gives the IEPS amount of the price, and the prices
    ''' with taxes carry it.
    ''' </summary>
    Private Sub cbPorcientoIEPS_Leave(sender As Object, e As EventArgs) Handles cbPorcientoIEPS.Leave
        txtPrecioPorcientoIEPS.Text = Format(Val(cbPorcientoIEPS.Text), "0.######")
        txtIEPS.Text = Format(Val(txtPrecio.Text) * Val(txtPrecioPorcientoIEPS.Text) / 100, "0.00")
        CalcularConIVA()
    End Sub

    ''' <summary>
    ''' An IEPS amount typed gives its rate over the price.
    ''' </summary>
    Private Sub txtIEPS_Leave(sender As Object, e As EventArgs) Handles txtIEPS.Leave
        If Val(txtPrecio.Text) = 0 Then Exit Sub
        txtPrecioPorcientoIEPS.Text = Format(Val(txtIEPS.Text) / Val(txtPrecio.Text) * 100, "0.######")
        cbPorcientoIEPS.Text = txtPrecioPorcientoIEPS.Text
        CalcularConIVA()
    End Sub

    Private Sub txtIEPS_TextChanged(sender As Object, e As EventArgs) Handles txtIEPS.TextChanged
        If Not cargando Then HuboCambios = True
    End Sub

    Private Sub lnkEnPedido_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkEnPedido.LinkClicked
        ' The quantity held by customers' orders, and what is left of the stock.
        If txtidProducto.Text = "" Then Exit Sub
        Using conn As New SqlConnection(StringConection)
            Dim enPedido As Decimal = CDec(Val(datos.LoadDataSet("SELECT dbo.fnExistenciaBloqueada(@idProducto)", {New SqlParameter("@idProducto", CInt(txtidProducto.Text))}, conn).Rows(0)(0).ToString))
            datos.ShowMessage("En pedido: " & Format(enPedido, "#,##0.##") & vbCrLf & "Disponible: " & Format(Val(txtExistencia.Text) - enPedido, "#,##0.##"), DatosEmpresa.Nombre)
        End Using
    End Sub

    Private Sub txtPrecioPorcentajeDescuento_Leave(sender As Object, e As EventArgs) Handles txtPrecioPorcentajeDescuento.Leave
        SoloPorcientos(txtPrecioPorcentajeDescuento)
    End Sub

    Private Sub txtFechaCaducidad_Leave(sender As Object, e As EventArgs) Handles txtFechaCaducidad.Leave
        ' The blank mask trims to "/  /"; a date typed must be whole and real.
        If txtFechaCaducidad.Text.Trim = "/  /" Then Exit Sub
        If txtFechaCaducidad.Text.Trim.Replace(" ", "").Length <> 10 OrElse Not IsDate(txtFechaCaducidad.Text) Then
            datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
            txtFechaCaducidad.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The stock of a product kept by sizes, lots or series is detailed in its extras form.
    ''' </summary>
    Private Sub txtExistencia_DoubleClick(sender As Object, e As EventArgs) Handles txtExistencia.DoubleClick
        If txtidProducto.Text = "" Then Exit Sub
        Using conn As New SqlConnection(StringConection)
            Dim tiene As DataRow = datos.LoadDataSet("SELECT dbo.fnProductoTieneTallas(@id), dbo.fnProductoTieneLote(@id), dbo.fnProductoTieneSerie(@id)", {New SqlParameter("@id", CInt(txtidProducto.Text))}, conn).Rows(0)
            Dim detalle As Telerik.WinControls.UI.RadButton() = {btnTallaColor, btnLotes, btnSeries}
            For i As Integer = 0 To 2
                If CInt(tiene(i)) = 1 Then
                    detalle(i).PerformClick()
                    Exit For
                End If
            Next
        End Using
    End Sub

    Private Sub Importe_MouseEnter(sender As Object, e As EventArgs) Handles txtPrecio.MouseEnter, txtPrecioCompra.MouseEnter
        ' The amount with VAT, as a tip.
        Dim importe As TextBox = CType(sender, TextBox)
        ToolTip1.SetToolTip(importe, "Con IVA: " & Format(Val(importe.Text) * FactorIVA(), "#,##0.00"))
    End Sub

    Private Sub txtPrecioUtilidad_Leave(sender As Object, e As EventArgs) Handles txtPrecioUtilidad.Leave
        If txtPrecioUtilidad.Text.Trim = "" Then Exit Sub
        txtPrecio.Text = Format(Val(txtPrecioCompra.Text) + Val(txtPrecioUtilidad.Text), "0.00")
        CalcularConIVA()
    End Sub

    Private Sub Numero_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPrecio.KeyPress, txtPrecioMayorista.KeyPress, txtPrecioMayoristaCon.KeyPress, txtPrecioPorcientoIEPS.KeyPress, txtPrecio3.KeyPress, txtPrecio4.KeyPress, txtPrecio5.KeyPress, txtPrecio6.KeyPress, txtPrecio7.KeyPress, txtPrecio8.KeyPress, txtPrecio9.KeyPress, txtPrecio10.KeyPress, txtPrecio11.KeyPress, txtPrecio12.KeyPress, txtPrecio13.KeyPress, txtPrecio14.KeyPress, txtPrecio15.KeyPress, txtPrecio16.KeyPress, txtPrecio17.KeyPress, txtPrecio18.KeyPress, txtPrecio19.KeyPress, txtPrecio20.KeyPress,
        txtPrecio3Con.KeyPress, txtPrecio4Con.KeyPress, txtPrecio5Con.KeyPress, txtPrecio6Con.KeyPress, txtPrecio7Con.KeyPress, txtPrecio8Con.KeyPress, txtPrecio9Con.KeyPress, txtPrecio10Con.KeyPress, txtPrecio11Con.KeyPress, txtPrecio12Con.KeyPress, txtPrecio13Con.KeyPress, txtPrecio14Con.KeyPress, txtPrecio15Con.KeyPress, txtPrecio16Con.KeyPress, txtPrecio17Con.KeyPress, txtPrecio18Con.KeyPress, txtPrecio19Con.KeyPress, txtPrecio20Con.KeyPress,
        txtPorcentajePrecio2.KeyPress, txtPorcentajePrecio3.KeyPress, txtPorcentajePrecio4.KeyPress, txtPorcentajePrecio5.KeyPress, txtPorcentajePrecio6.KeyPress, txtPorcentajePrecio7.KeyPress, txtPorcentajePrecio8.KeyPress, txtPorcentajePrecio9.KeyPress, txtPorcentajePrecio10.KeyPress, txtPorcentajePrecio11.KeyPress, txtPorcentajePrecio12.KeyPress, txtPorcentajePrecio13.KeyPress, txtPorcentajePrecio14.KeyPress, txtPorcentajePrecio15.KeyPress, txtPorcentajePrecio16.KeyPress, txtPorcentajePrecio17.KeyPress, txtPorcentajePrecio18.KeyPress, txtPorcentajePrecio19.KeyPress, txtPorcentajePrecio20.KeyPress
        NumConFracTextBox(CType(sender, TextBox), e)
    End Sub

    Private Sub txtRequiereReceta_TextChanged(sender As Object, e As EventArgs) Handles txtRequiereReceta.TextChanged
        chkRequiereReceta.Checked = txtRequiereReceta.Text = "1"
    End Sub

#End Region

End Class
