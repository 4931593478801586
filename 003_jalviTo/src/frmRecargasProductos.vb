Imports ClassDatos

''' <summary>
''' Catalog of the top-up and bill payment products (SERVICIOS_Productos) that frmRecargasCaptura
''' sells: the grid lists them, a row picked in the grid loads into the fields, and Guardar inserts a
''' new product (strOptType empty) or updates the loaded one (strOptType "U"). An inactive product is
''' no longer offered at the till.
''' </summary>
Public Class frmRecargasProductos

    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; the first element of each array is the column name in
    ''' SERVICIOS_Productos. The controls sit in the tab page, which the datos helpers are given.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    Private Sub frmRecargasProductos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The two bolsas of the top-up service, as frmRecargas names them.
        Dim bolsas As New DataTable
        bolsas.Columns.Add("BolsaID")
        bolsas.Columns.Add("Bolsa")
        bolsas.Rows.Add("1", "Tiempo aire")
        bolsas.Rows.Add("2", "Pago de servicios")
        cbBolsa.DisplayMember = "Bolsa"
        cbBolsa.ValueMember = "BolsaID"
        cbBolsa.DataSource = bolsas
        FillEstatus(cbEstatus)
        ' A carrier or category is typed in, or picked from the ones already entered.
        cbCarrier.DropDownStyle = ComboBoxStyle.DropDown
        cbCarrier.DisplayMember = "Carrier"
        cbCarrier.ValueMember = "Carrier"
        cbCategoria.DropDownStyle = ComboBoxStyle.DropDown
        cbCategoria.DisplayMember = "Categoria"
        cbCategoria.ValueMember = "Categoria"
        LlenarListas()
        For Each campo As TextBoxBase In New TextBoxBase() {txtCodigo, txtDescripcion, txtPrecio}
            campo.Enabled = True
            campo.ReadOnly = False
        Next

        hsFields.Clear()
        hsFields.Add("txtidProducto", New String() {"idProducto", "KA", "N"})
        hsFields.Add("cbBolsa", New String() {"BolsaID", "M", "V"})
        hsFields.Add("cbCarrier", New String() {"Carrier", "", "V"})
        hsFields.Add("txtCodigo", New String() {"Codigo", "M", "V"})
        hsFields.Add("txtDescripcion", New String() {"Descripcion", "M", "V"})
        hsFields.Add("txtPrecio", New String() {"Precio", "M", "N"})
        hsFields.Add("cbCategoria", New String() {"Categoria", "", "V"})
        hsFields.Add("cbEstatus", New String() {"Estatus", "M", "V"})
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    Private Sub LlenarListas()
        cbCarrier.DataSource = fnConsultaINV("SELECT DISTINCT Carrier FROM SERVICIOS_Productos WHERE ISNULL(Carrier,'') <> '' ORDER BY Carrier")
        cbCategoria.DataSource = fnConsultaINV("SELECT DISTINCT Categoria FROM SERVICIOS_Productos WHERE ISNULL(Categoria,'') <> '' ORDER BY Categoria")
    End Sub

    Private Sub dgProductos_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgProductos.CellClick
        If dgProductos.RowCount > 0 Then CargarFila()
    End Sub

    ''' <summary>
    ''' Handled on KeyUp so the grid's current row has already moved before the fields are read.
    ''' </summary>
    Private Sub dgProductos_KeyUp(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyUp
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                If dgProductos.RowCount > 0 Then CargarFila()
        End Select
    End Sub

    Private Sub CargarFila()
        Try
            datos.FillControlsOnSelectRow(dgProductos, hsFields, tabControlClientes)
            strOptType = "U"
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the products whose carrier, code and description contain what is typed in those boxes;
    ''' blank boxes list every product. Actualizar lists them again, as its tooltip says.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click, btnActualizar.Click
        Try
            Me.btnBuscar.Cursor = Cursors.WaitCursor
            dgProductos.DataSource = fnConsultaINV("SELECT idProducto, BolsaID, Bolsa, Carrier, Codigo, Descripcion, Precio, Categoria, ISNULL(Estatus,'A') AS Estatus FROM SERVICIOS_Productos " &
                                                   "WHERE ISNULL(Carrier,'') LIKE @Carrier AND ISNULL(Codigo,'') LIKE @Codigo AND ISNULL(Descripcion,'') LIKE @Descripcion ORDER BY BolsaID, Carrier, Precio",
                                                   "@Carrier", "%" & cbCarrier.Text.Trim & "%", "@Codigo", "%" & txtCodigo.Text.Trim & "%", "@Descripcion", "%" & txtDescripcion.Text.Trim & "%")
            dgProductos.Columns("idProducto").Visible = False
            dgProductos.Columns("BolsaID").Visible = False
            dgProductos.ClearSelection()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            Me.btnBuscar.Cursor = Cursors.Hand
        End Try
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgProductos, hsFields, tabControlClientes)
        cbCarrier.Text = ""
        cbCategoria.Text = ""
        cbEstatus.SelectedValue = "A"
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Not datos.ValidateInfo(hsFields, tabControlClientes, If(cbCarrier.Text.Trim = "", "- Carrier no puede ser blanco", ""), DatosEmpresa.Nombre) Then Exit Sub
        Try
            Dim valores() As Object = {"@BolsaID", cbBolsa.SelectedValue, "@Bolsa", cbBolsa.Text, "@Carrier", cbCarrier.Text.Trim, "@Codigo", txtCodigo.Text.Trim,
                                       "@Descripcion", txtDescripcion.Text.Trim, "@Precio", CDec(txtPrecio.Text), "@Categoria", cbCategoria.Text.Trim,
                                       "@Estatus", cbEstatus.SelectedValue, "@idProducto", CInt(Val(txtidProducto.Text))}
            If strOptType = "U" Then
                fnEjecutaINV("UPDATE SERVICIOS_Productos SET BolsaID = @BolsaID, Bolsa = @Bolsa, Carrier = @Carrier, Codigo = @Codigo, Descripcion = @Descripcion, " &
                             "Precio = @Precio, Categoria = @Categoria, Estatus = @Estatus WHERE idProducto = @idProducto", valores)
            Else
                fnEjecutaINV("INSERT INTO SERVICIOS_Productos (BolsaID, Bolsa, Carrier, Codigo, Descripcion, Precio, Categoria, Estatus) " &
                             "VALUES (@BolsaID, @Bolsa, @Carrier, @Codigo, @Descripcion, @Precio, @Categoria, @Estatus)", valores)
            End If
            ' A new carrier or category is offered from now on; clearing empties the search boxes,
            ' so the reload lists every product.
            LlenarListas()
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            ' A duplicate is recognised by the unique index name in the error text.
            If InStr(ex.Message, "idx_SERVICIOS_Productos") > 0 Then
                datos.ShowErrorMessage("Código de producto existe.", DatosEmpresa.Nombre)
            Else
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End If
        End Try
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
