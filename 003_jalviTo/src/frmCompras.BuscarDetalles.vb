' Loads a purchase's detail lines into the detail grid, resets the form to a blank purchase, and
' looks up suppliers and products for the header and detail entry. Supplier lookups return a
' string array whose slot 0 is the supplier id, slot 3 the name and slots 4–14 the RFC and
' address. The form-level arrDatosProveedor holds the current supplier, and both the tooltip and
' header validation read it. btnBuscarProveedor fills it through fnDatosProveedorXID after a modal
' supplier dialog closes. Every query opens its own connection inside a Using block. Errors are
' reported differently: some lookups show a message box, while others discard the exception
' silently.
Imports System.Data.SqlClient
Partial Public Class frmCompras
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Empties the grid, then adds one row for each detail line of purchase idComp. Each line is
    ''' joined to its product and its unit of measure. Any exception is caught and discarded, so a
    ''' failed query leaves only the rows added before the failure.
    ''' </summary>
    Public Sub BuscarDetalles(ByVal idComp As Integer)
        Using Conexion As New SqlConnection(StringConection)

            ' The grid is cleared before the query runs. Lines from a previously shown purchase
            ' never stay behind, even when the query fails.
            dgDetalle.RowCount = 0
            Try
                Using Comando As New SqlCommand
                    With Comando
                        .CommandType = CommandType.Text
                        ' The isnull wrappers turn NULL into 0 or '' so the Double and String
                        ' conversions below don't meet DBNull. Cantidad, PrecioCompra,
                        ' UnidadMedida, Producto and Identificador are read without that guard.
                        ' The joins sit in the WHERE clause, so a detail line whose product or
                        ' unit row is missing is not returned at all.
                        .CommandText = "SELECT CD.idCompraDetalle,CD.idProducto,P.Identificador,CD.Cantidad,isnull(CD.DescuentoDetalle,0) as DescuentoDetalle," &
                                "CD.PrecioCompra,isnull(P.Modelo,'') as Modelo, P.Producto,UM.UnidadMedida, isnull(IvaDetalleCompra,0) as IvaDetalleCompra,isnull(ImporteCompra,0) as ImporteCompra," &
                                " isnull(IEPSDetalleCompra,0) as IEPSDetalleCompra,isnull(CD.ExistenciaFinal,0) as ExistenciaFinal, isnull(CD.idProductoSeries,'') as idProductoSeries," &
                                "isnull(CD.idProductoTallas,'') as idProductoTallas, isnull(CD.PorcientoUtilidad,0) as PorcientoUtilidad, isnull(CD.ObservacionesComprasDetalle,'') as ObservacionesComprasDetalle " &
                                "FROM ComprasDetalle CD, Productos P, UnidadMedida UM Where CD.idCompra = @idComp " &
                                "and CD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "

                        .Parameters.AddWithValue("@idComp", idComp)
                        .Connection = Conexion
                        .Connection.Open()

                        Using DrConsulta As SqlDataReader = .ExecuteReader
                            While DrConsulta.Read = True
                                ' Each reader value is converted implicitly to the declared type.
                                ' IdCompraDetalle and PorcientoUtilidad are declared as String, so
                                ' the grid receives their text form rather than a number.
                                Dim Cantidad As Double = DrConsulta.Item("Cantidad")
                                Dim Precio As Double = DrConsulta.Item("PrecioCompra")
                                Dim IVA As Double = DrConsulta.Item("IvaDetalleCompra")
                                Dim IEPS As Double = DrConsulta.Item("IEPSDetalleCompra")
                                Dim Importe As Double = DrConsulta.Item("ImporteCompra")
                                Dim NombreUnidadMedida As String = DrConsulta.Item("UnidadMedida")
                                Dim DescuentoDetalleCompra As Double = DrConsulta.Item("DescuentoDetalle")
                                Dim idSeries As String = DrConsulta.Item("idProductoSeries")
                                Dim idlote As String = DrConsulta.Item("idProductoTallas")
                                Dim IdCompraDetalle As String = DrConsulta.Item("idCompraDetalle")
                                Dim PorcienUtilidad As String = DrConsulta.Item("PorcientoUtilidad")
                                Dim ObservacionesDet As String = DrConsulta.Item("ObservacionesComprasDetalle")
                                ' The 17 arguments go into the grid's columns by position, so this
                                ' order must match the column order of dgDetalle. The empty string
                                ' fills the slot between the lot id and the profit percentage.
                                dgDetalle.Rows.Add(DrConsulta.Item("idProducto"), DrConsulta.Item("Modelo"), DrConsulta.Item("Producto"), DrConsulta.Item("Identificador"), Cantidad, Precio, IVA, DescuentoDetalleCompra, Importe, NombreUnidadMedida, IEPS, idSeries, IdCompraDetalle, idlote, "", PorcienUtilidad, ObservacionesDet)

                            End While
                            DrConsulta.Close()
                        End Using

                    End With
                End Using

            Catch ex As Exception
            Finally
                If Conexion.State = ConnectionState.Open Then Conexion.Close()
            End Try

        End Using


    End Sub

    'Metodos'


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' After resetting, focus returns to the document type so the user can start typing a new
    ''' purchase at once.
    ''' </summary>
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
        cbTipoDocumento.Focus()
    End Sub

    ''' <summary>
    ''' Puts the form into the state for a new purchase. Print, labels and payments are disabled;
    ''' save and delete are enabled. Header fields and totals are blanked, the series, lot and size
    ''' button columns are hidden, and both data arrays and the grid are cleared. ActualizaTotal
    ''' runs last, so it sees the empty grid.
    ''' </summary>
    Public Sub LimpiaTodo()
        btnImprimir.Enabled = False
        btnEtiquetas.Enabled = False
        btnGuardar.Enabled = True
        btnPagos.Enabled = False
        btnEliminar.Enabled = True
        txtidCompra.Text = ""
        dtpFecha.Value = Now
        lblSaldo.Text = "$0.00"
        txtFolioCompra.Text = ""
        ' The company id is always reset from DatosEmpresa, not blanked, so a new purchase stays
        ' under the current company.
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        cbTipoDocumento.SelectedValue = 0
        cbMoneda.SelectedValue = 1
        cbTipoGasto.SelectedIndex = 0
        cbFormaPago.SelectedValue = "0"
        cbMetodoPago.SelectedValue = "0"
        cbCondicionesPago.SelectedValue = 0
        lblEstatus.Text = "Activa"
        lblEstatus.BackColor = Control.DefaultBackColor
        txtFolio.Text = ""
        txtCodigoProveedor.Text = ""
        txtObservaciones.Text = ""
        txtDescuentoComercial.Text = "0"
        lblNombreProveedor.Text = ""
        txtSubTotal.Text = "0.00"
        txtDescuentoComercial.Text = "0.00"
        txtTotalIVA.Text = "0.00"
        txtTotalIEPS.Text = "0.00"
        txtTotal.Text = "0.00"
        txtRutaXML.Text = ""
        txtRutaPDF.Text = ""
        ' ReDim to -1 leaves an array with zero elements rather than Nothing. Code that loops over
        ' DatosPreciosExtra sees no items instead of failing.
        ReDim DatosPreciosExtra(-1)
        dgDetalle.Columns("clBtnSeries").Visible = False
        dgDetalle.Columns("clBtnLotes").Visible = False
        dgDetalle.Columns("clBtnTallas").Visible = False

        ' These two lines overwrite the "0" assigned a few lines above. The payment form and
        ' method therefore end up on the configured defaults.
        cbFormaPago.SelectedValue = ContaConfiguracion.idFormaPagoDefault
        cbMetodoPago.SelectedValue = ContaConfiguracion.idMetodoPagoDefault

        LimpiaCamposDetalle()
        ' The loop writes indices 0 to 40, so arrDatosProducto must already hold at least 41
        ' elements. Likewise, arrDatosProveedor must hold at least 19.
        For i As Integer = 0 To 40
            arrDatosProducto(i) = ""
        Next
        For i As Integer = 0 To 18
            arrDatosProveedor(i) = ""
        Next

        ' The grid is emptied before totals are recalculated, so the totals reflect a purchase
        ' with no lines.
        dgDetalle.RowCount = 0
        ActualizaTotal()
    End Sub

    ''' <summary>
    ''' Resets the product entry fields. Numeric inputs get "0" rather than an empty string, and the
    ''' product data slots 0 to 40 are cleared so no earlier product stays selected.
    ''' </summary>
    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        lblNombreProducto.Text = ""
        txtCantidad.Text = "0"
        txtPrecio.Text = "0"
        txtIVA.Text = "0"
        txtIEPS.Text = "0"
        txtPorcentajeDescuento.Text = "0"
        txtPorcentajeUtilidadDetalle.Text = "0"
        For i As Integer = 0 To 40
            arrDatosProducto(i) = ""
        Next
    End Sub

    ''' <summary>
    ''' The same NumConFrac key handler serves the subtotal, discount, VAT and total boxes.
    ''' </summary>
    Private Sub NumConFrac_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTotal.KeyPress, txtTotalIVA.KeyPress, txtDescuentoComercial.KeyPress, txtSubTotal.KeyPress
        NumConFrac(sender, e)
    End Sub


    ''' <summary>
    ''' Opens the supplier dialog modally, seeded with the RFC currently typed. After it closes, the
    ''' RFC and supplier id are read back from the dialog's own controls. Dispose comes only after
    ''' those reads.
    ''' </summary>
    Private Sub btnBuscarProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarProveedor.Click
        Dim BProveedor As New frmProveedores
        BProveedor.StartPosition = FormStartPosition.CenterScreen
        BProveedor.txtRFC.Text = txtCodigoProveedor.Text
        BProveedor.ShowDialog()
        txtCodigoProveedor.Text = BProveedor.txtRFC.Text
        ' If the dialog's id box is empty or matches no supplier, the lookup returns a blank
        ' array. Slot 0 is then "", so ValidaCamposEncabezado rejects the header until a supplier
        ' is chosen.
        arrDatosProveedor = fnDatosProveedorXID(BProveedor.txtidProveedor.Text)
        BProveedor.Dispose()

        txtIdentificador.Focus()

    End Sub

    ''' <summary>
    ''' Looks up one supplier by id through SPBuscarProveedorXID and copies the first row into the
    ''' array, also showing the name in lblNombreProveedor. The array is declared with upper bound
    ''' 19, so it has 20 elements; only 0 to 18 are set, and slot 19 stays Nothing. With no rows,
    ''' every filled slot stays "".
    ''' </summary>
    Public Function fnDatosProveedorXID(ByVal idProv As String) As String()
        Dim arrDatosProve(19) As String
        Using Conexión As New SqlConnection(StringConection)
            Try
                'Limpiando la variable 
                For i As Integer = 0 To 18
                    arrDatosProve(i) = ""
                Next
                Using Comando As New SqlCommand
                    With Comando
                        .CommandType = CommandType.StoredProcedure
                        ' A CommandTimeout of 0 makes ADO.NET wait for the procedure without
                        ' limit.
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarProveedorXID"
                        .Parameters.AddWithValue("@idProv", idProv)
                        .Connection = Conexión


                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        Using DrConsulta As SqlDataReader = .ExecuteReader
                            ' Read is called once and HasRows is checked afterwards. When the
                            ' procedure returns several rows, only the first is copied.
                            DrConsulta.Read()
                            If DrConsulta.HasRows = True Then

                                ' Assigning a reader value to a String throws on DBNull. A NULL in
                                ' any of these columns ends the copy, and the Catch below blanks
                                ' the whole array.
                                arrDatosProve(0) = DrConsulta.Item("idProveedor")
                                arrDatosProve(1) = DrConsulta.Item("idEmpresa")
                                arrDatosProve(2) = DrConsulta.Item("CodigoProveedor")
                                arrDatosProve(3) = DrConsulta.Item("Nombre")
                                arrDatosProve(4) = DrConsulta.Item("RFC")
                                arrDatosProve(5) = DrConsulta.Item("Calle")
                                arrDatosProve(6) = DrConsulta.Item("NumeroExterior")
                                arrDatosProve(7) = DrConsulta.Item("NumeroInterior")
                                arrDatosProve(8) = DrConsulta.Item("Colonia")
                                arrDatosProve(9) = DrConsulta.Item("Localidad")
                                arrDatosProve(10) = DrConsulta.Item("Referencia")
                                arrDatosProve(11) = DrConsulta.Item("Municipio")
                                arrDatosProve(12) = DrConsulta.Item("Estado")
                                arrDatosProve(13) = DrConsulta.Item("Pais")
                                arrDatosProve(14) = DrConsulta.Item("CodigoPostal")
                                arrDatosProve(15) = DrConsulta.Item("Contacto")
                                arrDatosProve(16) = DrConsulta.Item("Telefonos")
                                arrDatosProve(17) = DrConsulta.Item("email")
                                arrDatosProve(18) = DrConsulta.Item("PaginaWeb")
                                lblNombreProveedor.Text = arrDatosProve(3)
                            End If
                        End Using

                    End With
                End Using
            Catch ex As Exception
                ' On any failure all 19 slots are reset after the message is shown. The caller
                ' gets either a complete record or an empty one, never a partial one.
                For i As Integer = 0 To 18
                    arrDatosProve(i) = ""
                Next
                MessageBox.Show(ex.Message)

            Finally
                If Conexión.State = ConnectionState.Open Then Conexión.Close()
            End Try


        End Using


        Return arrDatosProve

    End Function

    Public Function fnDatosProveedor(ByVal RFCProv As String) As String()
        Dim DatosProv(19) As String
        Using Conexión As New SqlConnection(StringConection)
            Try
                'Limpiando la variable 
                For i As Integer = 0 To 18
                    DatosProv(i) = ""
                Next
                Using Comando As New SqlCommand
                    With Comando
                        .CommandType = CommandType.StoredProcedure
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarProveedor"
                        .Parameters.AddWithValue("@RFCProv", RFCProv)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = Conexión


                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        Using DrConsulta As SqlDataReader = .ExecuteReader
                            DrConsulta.Read()
                            If DrConsulta.HasRows = True Then

                                DatosProv(0) = DrConsulta.Item("idProveedor")
                                DatosProv(1) = DrConsulta.Item("idEmpresa")
                                DatosProv(2) = DrConsulta.Item("CodigoProveedor")
                                DatosProv(3) = DrConsulta.Item("Nombre")
                                DatosProv(4) = DrConsulta.Item("RFC")
                                DatosProv(5) = DrConsulta.Item("Calle")
                                DatosProv(6) = DrConsulta.Item("NumeroExterior")
                                DatosProv(7) = DrConsulta.Item("NumeroInterior")
                                DatosProv(8) = DrConsulta.Item("Colonia")
                                DatosProv(9) = DrConsulta.Item("Localidad")
                                DatosProv(10) = DrConsulta.Item("Referencia")
                                DatosProv(11) = DrConsulta.Item("Municipio")
                                DatosProv(12) = DrConsulta.Item("Estado")
                                DatosProv(13) = DrConsulta.Item("Pais")
                                DatosProv(14) = DrConsulta.Item("CodigoPostal")
                                DatosProv(15) = DrConsulta.Item("Contacto")
                                DatosProv(16) = DrConsulta.Item("Telefonos")
                                DatosProv(17) = DrConsulta.Item("email")
                                DatosProv(18) = DrConsulta.Item("PaginaWeb")
                                lblNombreProveedor.Text = DatosProv(3)

                            End If
                        End Using

                    End With
                End Using
            Catch ex As Exception

            Finally
                If Conexión.State = ConnectionState.Open Then Conexión.Close()
            End Try


        End Using


        Return DatosProv

    End Function
    ''' <summary>
    ''' Returns how many suppliers in the current company match the RFC. It writes only slot 0 of
    ''' arrDatosProveedor, and that slot ends up holding an id only when exactly one supplier
    ''' matches.
    ''' </summary>
    Private Function fnBuscarProveedor(ByVal RFCProv As String) As Integer
        Dim Encontrado As Integer = 0
        Using Conexion As New SqlConnection(StringConection)
            Try
                Using Comando As New SqlCommand
                    With Comando
                        .CommandType = CommandType.StoredProcedure
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarProveedor"
                        .Parameters.AddWithValue("@RFCProv", RFCProv)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = Conexion
                        .Connection.Open()
                        Using DrConsulta As SqlDataReader = .ExecuteReader
                            ' Example: with one row, Encontrado becomes 1 and slot 0 holds that
                            ' id. With two rows, the second pass stores the second id and then
                            ' blanks it, returning 2. With no rows, slot 0 is not touched and
                            ' keeps its earlier value.
                            While DrConsulta.Read
                                Encontrado += 1
                                arrDatosProveedor(0) = DrConsulta.Item("idProveedor")
                                If Encontrado > 1 Then arrDatosProveedor(0) = ""
                            End While
                        End Using


                    End With
                End Using
            Catch ex As Exception
                ' On error slot 0 is cleared, so the header can't validate, and the count reached
                ' so far is still returned.
                arrDatosProveedor(0) = ""
                MessageBox.Show(ex.Message)

            Finally
                If Conexion.State = ConnectionState.Open Then Conexion.Close()
            End Try
        End Using


        Return Encontrado
    End Function
    ''' <summary>
    ''' An empty code box gets a prompt as its tooltip. Otherwise the tooltip shows slots 3 to 14 of
    ''' arrDatosProveedor, one per line separated by vbCr. The content comes from the array, not
    ''' from the text box.
    ''' </summary>
    Private Sub txtCodigoProveedor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoProveedor.MouseEnter
        If String.IsNullOrEmpty(txtCodigoProveedor.Text) = True Then
            ToolTip1.SetToolTip(txtCodigoProveedor, "Teclee RFC del proveedor.")
        Else
            Dim Descripcion As String = "Nombre    : " & arrDatosProveedor(3) & _
                                        vbCr & "RFC       : " & arrDatosProveedor(4) & _
                                        vbCr & "Calle     : " & arrDatosProveedor(5) & _
                                        vbCr & "No.Ext    : " & arrDatosProveedor(6) & _
                                        vbCr & "No.Int    : " & arrDatosProveedor(7) & _
                                        vbCr & "Colonia   : " & arrDatosProveedor(8) & _
                                        vbCr & "Localidad : " & arrDatosProveedor(9) & _
                                        vbCr & "Referencia: " & arrDatosProveedor(10) & _
                                        vbCr & "Municipio : " & arrDatosProveedor(11) & _
                                        vbCr & "Estado    : " & arrDatosProveedor(12) & _
                                        vbCr & "País      : " & arrDatosProveedor(13) & _
                                        vbCr & "C.Postal  : " & arrDatosProveedor(14) & _
                                        vbCr

            ToolTip1.SetToolTip(txtCodigoProveedor, Descripcion)

        End If
    End Sub

    ''' <summary>
    ''' Rejects the header when no document type is selected (value 0), no supplier id is loaded, or
    ''' the folio, supplier code or commercial discount is empty. The operators are Or, not OrElse,
    ''' so every condition is evaluated.
    ''' </summary>
    Private Function ValidaCamposEncabezado() As Boolean
        If cbTipoDocumento.SelectedValue = 0 Or arrDatosProveedor(0) = "" Or String.IsNullOrEmpty(txtFolio.Text) Or String.IsNullOrEmpty(txtCodigoProveedor.Text) Or String.IsNullOrEmpty(txtDescuentoComercial.Text) Then
            Return False
        End If
        Return True
    End Function

    Private Function fnBuscarProducto(ByVal codProd As String, ByVal idAlmacen As String) As Boolean
        Dim Encontrado As Boolean = False
        Using Conexion As New SqlConnection(StringConection)
            Try
                Using Comando As New SqlCommand
                    With Comando
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto,isnull(Estatus,'A') as Estatus FROM Productos P WHERE Identificador = @CodProd And idEmpresa = @idEmp  " &
                            " And (P.idAlmacen = @idAlmacen or @idAlmacen =0) "
                        .Parameters.AddWithValue("@codProd", codProd)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idAlmacen", idAlmacen)
                        .Connection = Conexion
                        .Connection.Open()
                        Using DrConsulta As SqlDataReader = .ExecuteReader
                            DrConsulta.Read()
                            If DrConsulta.HasRows = True Then
                                ' A NULL status is read as 'A'. Only a stored value other than 'A'
                                ' triggers the update below.
                                Dim estatus As String = DrConsulta.Item("Estatus")
                                Dim idProducto As String = DrConsulta.Item("idProducto")
                                ' A product found with any other status is set back to 'A' before
                                ' True is returned. A successful lookup therefore also reactivates
                                ' the product. The id placed in the statement is taken from the
                                ' row just read.
                                If estatus <> "A" Then EjecutarQuerySinResultados("update Productos set Estatus='A' Where idProducto=" & idProducto)
                                Encontrado = True
                            Else
                                Encontrado = False
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                Encontrado = False
            Finally
                If Conexion.State = ConnectionState.Open Then Conexion.Close()
            End Try
        End Using

        Return Encontrado
    End Function
    ''' <summary>
    ''' Matches the product's full name exactly, using the same company and warehouse rules as
    ''' fnBuscarProducto, but it does not check or change the status. On an exception a message is
    ''' shown, and the uninitialized Boolean returns False.
    ''' </summary>
    Private Function fnBuscarProductoPorNombre(ByVal Descripcion As String, ByVal idAlmacen As String) As Boolean
        Dim Encontrado As Boolean
        Using Conexion As New SqlConnection(StringConection)
            Try
                Using Comando As New SqlCommand
                    With Comando
                        .CommandType = CommandType.Text
                        .CommandText = "Select idProducto FROM Productos  " &
                            "WHERE Producto = @CodProd And idEmpresa = @idEmp " &
                            " And (idAlmacen = @idAlmacen or @idAlmacen =0) "
                        .Parameters.AddWithValue("@idAlmacen", idAlmacen)
                        .Parameters.AddWithValue("@codProd", Descripcion)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = Conexion
                        .Connection.Open()
                        Using DrConsulta As SqlDataReader = .ExecuteReader
                            DrConsulta.Read()
                            If DrConsulta.HasRows = True Then Encontrado = True Else Encontrado = False
                        End Using

                    End With
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.Message)

            Finally
                If Conexion.State = ConnectionState.Open Then Conexion.Close()
            End Try
        End Using
        Return Encontrado
    End Function


End Class
