Imports System.Data.SqlClient
Imports ClassDatos

Partial Public Class frmPedidosCliente
    Inherits Telerik.WinControls.UI.ShapedForm

    'Creamos la variable que guardara si es ID de la cotizacion actual
    Public vidCotiz As Integer

    Public Sub LimpiaTodo()
        vidCotiz = 0
        btnGuardar.Enabled = True
        btnImprimir.Enabled = False
        txtidPedidoCliente.Text = ""
        txtFecha.Text = fnFechaServidor()
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtNumeroPedidoCliente.Text = ""
        txtCodigoCliente.Text = ""
        lblEstatus.Text = "Activa"
        lblEstatus.BackColor = Me.BackColor
        lblEstatus.ForeColor = System.Drawing.Color.Black
        dgDetalle.Columns("clBtnSeries").Visible = False
        txtObservaciones.Text = ""
        txtNombreCliente.Text = ""
        txtDescuento.Text = "0"
        LimpiaCamposDetalle()
        'Limpiamos el arreglo
        For i = 0 To 24
            arrDatosProducto(i) = ""
        Next

        For j = 0 To 31
            arrDatosCliente(j) = ""
        Next

        cbComisionista.SelectedValue = 0
        dgDetalle.RowCount = 0
        ActualizaTotal()
        txtFecha.Focus()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
    End Sub


    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        If Not String.IsNullOrEmpty(txtidPedidoCliente.Text) Then

            Dim carpeta = fnMesActual(txtFecha.Text)
            If Not System.IO.Directory.Exists(RutaAplicacion & "Pedidos\" & carpeta) Then
                System.IO.Directory.CreateDirectory(RutaAplicacion & "Pedidos\" & carpeta)
            End If
            'Aqui debemos crear la ruta del archivo
            txtRutaPDF.Text = RutaAplicacion & "Pedidos\" & carpeta & "Pedido_" & txtNumeroPedidoCliente.Text & ".pdf"

            Dim frm As New frmImprimirPedidoCliente(txtidPedidoCliente.Text, txtRutaPDF.Text)
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            frm.Dispose()
            frm = Nothing
            System.GC.Collect()
        Else
            datos.ShowErrorMessage("Debe seleccionar un pedido.", DatosEmpresa.Nombre)
        End If
    End Sub

    Private Function GuardarDetallePedidoWEB(idPed As Integer, vidPedidoWeb As Integer) As ArrayList
        Dim vSqlStr As String = ""
        Dim Arr As New ArrayList
        Dim sqlConn As New SqlConnection(StringConeccionPedidosWEB)

        Dim Cantidad As String
        Dim vIdProducto As Integer
        Dim vProducto As String
        Dim vInstruccionesEspeciales As String

        Dim vIvaPorciento As Double
        Dim vIepsPorciento As Double
        Dim vPorcientoIvaIEPS As Double

        Dim vPrecioUnitarioSinDescuento As Double
        Dim vPrecioUnitarioMasBaratoEntreTasas As Double

        Dim vImporteSinIvaMenosDescuentosPartida As Double
        Dim vImporteSinIvaMenosDescuentosTotal As Double

        Dim vDescuentoPorciento As String
        Dim vDescuentoImporte As String

        Dim vIvaTotalPartida As Double

        Dim vIepsTotalPartida As Double

        Dim vTotal As String

        Try
            sqlConn.Open()

            Try
                'Aqui traemos los productos existentes en el pedido
                Dim mysql As String = "SELECT RPP.Total,RPP.Observaciones,RPP.Cantidad,P.Nombre as Producto,P.IdProducto ,P.PorcientoIva ,P.PorcientoIeps FROM RelacionPedidoProducto RPP  with (NOLOCK) INNER JOIN Producto P  with (NOLOCK) On P.Id = RPP.ProductoId  and RPP.PedidoID = " & vidPedidoWeb

                Using cmdMX As New SqlCommand(mysql, sqlConn)

                    Dim dtrx As SqlDataReader = cmdMX.ExecuteReader
                    While dtrx.Read

                        Dim vExento As String = "0"
                        Dim vEsPaquete As String = "0"
                        Dim vidProductoSeries As String = ""
                        vDescuentoImporte = "0"
                        vDescuentoPorciento = "0"

                        vIdProducto = CInt(dtrx("IdProducto"))
                        Cantidad = CStr(dtrx("Cantidad"))
                        vProducto = CStr(dtrx("Producto"))
                        vInstruccionesEspeciales = CStr(dtrx("Observaciones"))
                        vIvaPorciento = CDbl(dtrx("PorcientoIva"))
                        vIepsPorciento = CDbl(dtrx("PorcientoIeps"))

                        vPorcientoIvaIEPS = Math.Round((vIepsPorciento + vIvaPorciento), 6)

                        vTotal = CStr(dtrx("Total"))

                        'Si se modifica el descuento manualmente, aqui pierde todos los cambios
                        ' Es necesario normalizar el precio y el total del producto
                        vPrecioUnitarioSinDescuento = 0.0
                        If CDbl(Cantidad) <> 0 Then
                            vPrecioUnitarioSinDescuento = CDbl(vTotal) / CDbl(Cantidad)
                        End If

                        vPrecioUnitarioMasBaratoEntreTasas = Math.Round(vPrecioUnitarioSinDescuento / (1 + vPorcientoIvaIEPS + (vIvaPorciento * vIepsPorciento)), 6)

                        'Para calcular el precio base sin impuestos

                        vImporteSinIvaMenosDescuentosTotal = Math.Round(CDbl(vTotal) / (1 + vPorcientoIvaIEPS + (vIvaPorciento * vIepsPorciento)), 2)
                        vImporteSinIvaMenosDescuentosPartida = vImporteSinIvaMenosDescuentosTotal

                        vIepsTotalPartida = vImporteSinIvaMenosDescuentosTotal * vIepsPorciento
                        vIvaTotalPartida = vImporteSinIvaMenosDescuentosTotal * vIvaPorciento + vIepsTotalPartida * vIvaPorciento

                        vSqlStr = "INSERT INTO PedidosClienteDetalle (idPedidoCliente,idProducto,Cantidad,Descripcion,Precio," & _
                                    "PrecioFinal,PorcentajeDescuento,IvaDetalle,IEPSDetalle,ObservacionesDetalle, " & _
                                    "PorcientoIVA, PorcientoIEPS, Exento,SubTotalSinDescuentoDetalle, DescuentoDetalle, " & _
                                    "SubTotalConDescuentoDetalle,TotalDetalle, esPaquete, idProductoSeries ) " & _
                                    "VALUES (" & idPed & "," & _
                                    vIdProducto & "," & _
                                    Cantidad.Replace(",", "") & ",'" & _
                                    vProducto.Replace("'", "''") & "'," & _
                                    vPrecioUnitarioMasBaratoEntreTasas & "," & _
                                    vPrecioUnitarioSinDescuento & "," & _
                                    vDescuentoPorciento.Replace(",", "").Replace("$", "") & "," & _
                                    vIvaTotalPartida & "," & _
                                    vIepsTotalPartida & ",'" & _
                                    vInstruccionesEspeciales.Replace("'", "''") & "'," & _
                                    vIvaPorciento & "," & _
                                    vIepsPorciento & "," & _
                                    vExento & "," & _
                                    vImporteSinIvaMenosDescuentosTotal & "," & _
                                    vDescuentoImporte & "," & _
                                    vImporteSinIvaMenosDescuentosPartida & "," & _
                                    vTotal & "," & _
                                    vEsPaquete & ",'" & _
                                    vidProductoSeries & _
                              "');"

                        Arr.Add(vSqlStr)

                    End While

                End Using

            Catch ex As Exception
                Throw
            Finally
                If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
            End Try

        Finally
            If sqlConn IsNot Nothing Then sqlConn.Dispose()
        End Try

        Return Arr

    End Function

    Private Function fnBuscaridClientePublicoGeneral(RFCCli As String) As Integer
        fnBuscaridClientePublicoGeneral = 0
        Dim sqlConn As New SqlConnection(StringConection)
        Dim rst As SqlDataReader
        Try
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idCliente FROM Cliente with (NOLOCK) Where RFC='XAXX010101000' and upper(Nombre)='PUBLICO EN GENERAL' and idEmpresa=@idEmpresa"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Connection = sqlConn
                        .Connection.Open()

                        rst = .ExecuteReader
                        Using rst

                            While rst.Read()
                                fnBuscaridClientePublicoGeneral = CInt(rst("idCliente"))
                            End While

                        End Using
                    End With
                End Using
            Catch ex As Exception
                Throw
            Finally
                If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
            End Try
        Finally
            If sqlConn IsNot Nothing Then sqlConn.Dispose()
        End Try
    End Function

    Private Sub fnTraerPedidosWEB(idUsuWeb As Integer)

        Dim sqlConn As New SqlConnection(StringConeccionPedidosWEB)
        Try
            sqlConn.Open()
            Try
                Dim vSQLStr As String
                vSQLStr = "SELECT p.Id,p.UsuarioId,p.Total,p.FechaRegistro,p.Estatus,p.NumeroPedido,p.EstatusDescargado,p.ClienteId,isnull(c.Nombre, u.Nombre ) as Cliente,isnull(c.RFC,u.RFC ) as RFC,c.clienteid as idCliente from pedido p  with (NOLOCK) left outer join cliente c  with (NOLOCK) on p.clienteid=c.id inner join usuario u  with (NOLOCK) on p.UsuarioId = u.id where isnull(EstatusDescargado,0)=0 and p.Estatus=4 and p.Usuarioid in (select id from usuario  with (NOLOCK) where CreadoPor=@CreadoPor) "
                Using newCmd As New SqlCommand(vSQLStr, sqlConn)

                    newCmd.Parameters.AddWithValue("@CreadoPor", idUsuWeb)
                    newCmd.Parameters.AddWithValue("@SucursalWEB", ContaConfiguracion.ProductosWEB)

                    Dim drd As SqlDataReader = newCmd.ExecuteReader
                    Dim idPed As Integer = 0

                    While drd.Read()

                        Dim parUsuarioWEB As Integer
                        If Not IsDBNull(drd("idCliente")) Then

                            parUsuarioWEB = CInt(drd("idCliente"))
                            If parUsuarioWEB = 0 Then parUsuarioWEB = fnBuscaridClientePublicoGeneral("XAXX010101000")

                            Dim parIDPedidoWEB As Integer = CInt(drd("id"))

                            Using sql2 As New SqlConnection(StringConection)
                                Dim transaction As SqlTransaction
                                Using comand As SqlCommand = sql2.CreateCommand()
                                    sql2.Open()
                                    transaction = sql2.BeginTransaction()
                                    Try
                                        Dim vSQLDetalle As String = ""

                                        comand.Connection = sql2
                                        comand.Transaction = transaction

                                        With comand
                                            .CommandType = CommandType.StoredProcedure
                                            .CommandTimeout = 0
                                            .CommandText = "SPInsertPedidoCliente"
                                            .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                                            .Parameters.AddWithValue("@idCliente", parUsuarioWEB)
                                            .Parameters.AddWithValue("@NombreCliente", drd("Cliente"))
                                            .Parameters.AddWithValue("@NumeroPedidoCliente", drd("NumeroPedido"))
                                            .Parameters.AddWithValue("@Fecha", drd("FechaRegistro"))
                                            .Parameters.AddWithValue("@PorcentajeDescuento", "0")
                                            .Parameters.AddWithValue("@SubTotalAntesDescuento", "0")
                                            .Parameters.AddWithValue("@ImporteDescuento", "0")
                                            .Parameters.AddWithValue("@ImporteIVA", "0")
                                            .Parameters.AddWithValue("@ImporteIEPS", "0")
                                            .Parameters.AddWithValue("@Observaciones", "Pedido elaborado en web")
                                            .Parameters.AddWithValue("@idUsuario", idUsuario)
                                            .Parameters.AddWithValue("@RutaPDF", "")
                                            .Parameters.AddWithValue("@CantidadLetra", "")
                                            Dim parameter As New SqlParameter("@idPedidoCliente", SqlDbType.Int)
                                            parameter.Direction = ParameterDirection.Output
                                            comand.Parameters.Add(parameter)
                                            comand.ExecuteNonQuery()
                                            idPed = CInt(comand.Parameters("@idPedidoCliente").Value.ToString())
                                        End With

                                        Dim ArraySQL As ArrayList = GuardarDetallePedidoWEB(idPed, parIDPedidoWEB)
                                        comand.CommandType = CommandType.Text

                                        'Guardamos el Detalle del pedido
                                        For Each str As Object In ArraySQL
                                            vSQLDetalle = str.ToString()

                                            comand.CommandText = vSQLDetalle.ToString()
                                            comand.ExecuteNonQuery()
                                        Next

                                        'Aqui colocamos el pedido descargado
                                        Using sql5 As New SqlConnection(StringConeccionPedidosWEB)
                                            Try
                                                Using Actualiza As New SqlCommand("Update pedido set EstatusDescargado=1 where id=" & parIDPedidoWEB, sql5)
                                                    sql5.Open()
                                                    Actualiza.ExecuteNonQuery()
                                                End Using
                                            Catch ex As Exception
                                                Throw
                                            Finally
                                                sql5.Close()
                                            End Try
                                        End Using

                                        transaction.Commit()

                                    Catch ex As Exception
                                        datos.ShowMessage(ex.Message, DatosEmpresa.Nombre)
                                        transaction.Rollback()
                                    Finally
                                        If sql2.State = ConnectionState.Open Then sql2.Close()
                                    End Try
                                End Using
                                transaction.Dispose()
                            End Using

                        End If
                    End While

                    datos.ShowMessage("Carga de pedidos completada", DatosEmpresa.Nombre)

                End Using

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
            End Try
        Finally
            If sqlConn IsNot Nothing Then sqlConn.Dispose()
        End Try
    End Sub

    Private Function fnDameidUsuarioPedidosWEB(sucWEB As Integer) As Integer
        fnDameidUsuarioPedidosWEB = 0
        Dim sqlConn As New SqlConnection(StringConeccionPedidosWEB)
        Try
            sqlConn.Open()
            Try
                Using newCmd As New SqlCommand
                    With newCmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select id FROM Usuario  WHERE SucursalWEB = @SucWeb "
                        .Parameters.AddWithValue("@SucWeb", sucWEB)

                        .Connection = sqlConn
                        fnDameidUsuarioPedidosWEB = CInt(.ExecuteScalar())
                    End With
                End Using
            Catch ex As Exception
                Throw
            Finally
                If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
            End Try
        Finally
            If sqlConn IsNot Nothing Then sqlConn.Dispose()
        End Try
    End Function

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        If ContaConfiguracion.ProductosWEB <> "0" Then
            Dim idUsuWeb As Integer
            Try
                idUsuWeb = fnDameidUsuarioPedidosWEB(CInt(ContaConfiguracion.ProductosWEB))
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Exit Sub
            End Try
            If idUsuWeb = 0 Then
                datos.ShowErrorMessage("No esta registrado ningun usuario en el sistema de pedidos WEB", DatosEmpresa.Nombre)
                Exit Sub
            Else
                'Aqui traemos las cabezeras de los pedidos para este usuario en pedidos WEB
                fnTraerPedidosWEB(idUsuWeb)
            End If
        End If


        Dim frm As New frmBuscarPedidoCliente()
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub


    Private Function ModificarPedido() As Boolean
        ModificarPedido = False
        Dim sqlConn As New SqlConnection(StringConection)
        Dim transaction As SqlTransaction
        Try
            Using comand As SqlCommand = sqlConn.CreateCommand()
                sqlConn.Open()
                transaction = sqlConn.BeginTransaction
                Try
                    Dim vSQLStr As String = ""
                    Dim vSQLStrBCK As String = ""
                    comand.Connection = sqlConn
                    comand.Transaction = transaction
                    comand.CommandType = CommandType.Text
                    vSQLStr = "Update PedidosCliente Set idCliente=@idCliente," & _
                                "NombreCliente=@NombreCliente," & _
                                "PorcentajeDescuento=@PorcentajeDescuento," & _
                                " SubTotalAntesDescuento =@SubTotalAntesDescuento," & _
                                "ImporteIVA=@ImporteIVA," & _
                                " ImporteIEPS = @ImporteIEPS," & _
                                "ImporteDescuento=@ImporteDescuento," & _
                                " Observaciones = @Observaciones," & _
                                "CantidadLetra = @CantidadLetra " & _
                                " Where idPedidoCliente= @idPed"

                    comand.CommandText = vSQLStr.ToString
                    comand.Parameters.AddWithValue("@idCliente", arrDatosCliente(0))
                    comand.Parameters.AddWithValue("@NombreCliente", txtNombreCliente.Text)
                    comand.Parameters.AddWithValue("@PorcentajeDescuento", txtDescuento.Text)
                    comand.Parameters.AddWithValue("@SubTotalAntesDescuento", txtSubTotalSinDesc.Text.Replace("$", "").Replace(",", ""))
                    comand.Parameters.AddWithValue("@ImporteDescuento", txtTotalDescuento.Text.Replace("$", "").Replace(",", ""))
                    comand.Parameters.AddWithValue("@ImporteIVA", txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
                    comand.Parameters.AddWithValue("@ImporteIEPS", txtTotalIEPS.Text.Replace("$", "").Replace(",", ""))
                    comand.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                    comand.Parameters.AddWithValue("@CantidadLetra", lblCantidadLetras.Text)
                    comand.Parameters.AddWithValue("@idPed", txtidPedidoCliente.Text)

                    comand.ExecuteNonQuery()


                    comand.CommandType = CommandType.Text
                    vSQLStr = "Delete from PedidosClienteDetalle Where idPedidoCliente= @idPedidoCliente"

                    comand.CommandText = vSQLStr.ToString
                    comand.Parameters.AddWithValue("@idPedidoCliente", txtidPedidoCliente.Text)
                    comand.ExecuteNonQuery()

                    'Guardamos el Detalle del pedido
                    Dim ArraySQL As ArrayList = GuardarDetalle(txtidPedidoCliente.Text)
                    Dim str As Object

                    For Each str In ArraySQL
                        vSQLStr = str.ToString()
                        comand.CommandText = vSQLStr.ToString
                        comand.ExecuteNonQuery()
                    Next

                    If CInt(ContaConfiguracion.DiasVigenciaPedido) > 0 Then
                        ' 1) Borramos los bloqueos de la tabla --
                        comand.CommandType = CommandType.Text
                        vSQLStrBCK = "Delete from ProductoBloqueado Where idPedidoCliente= @idPedidoCliente1"

                        comand.CommandText = vSQLStrBCK.ToString
                        comand.Parameters.AddWithValue("@idPedidoCliente1", txtidPedidoCliente.Text)
                        comand.ExecuteNonQuery()

                        Dim ArraySQLBCK As ArrayList = GuardarBloqueos(txtidPedidoCliente.Text)
                        Dim str1 As Object
                        For Each str1 In ArraySQLBCK
                            vSQLStrBCK = str1.ToString()
                            comand.CommandText = vSQLStrBCK.ToString
                            comand.ExecuteNonQuery()
                        Next
                    End If
                    transaction.Commit()
                    ModificarPedido = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    transaction.Rollback()
                    ModificarPedido = False
                Finally
                    If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
                End Try
            End Using
        Finally
            If sqlConn IsNot Nothing Then sqlConn.Dispose()
        End Try
    End Function

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Cursor.Current = Cursors.WaitCursor
        If ValidaCamposEncabezado() And dgDetalle.RowCount > 0 Then
            Dim Res As Boolean
            If txtidPedidoCliente.Text = "" Then

                Res = GuardarPedido()
                If Res = True Then
                    datos.ShowMessage("Pedido guardado correctamente.", DatosEmpresa.Nombre)
                    btnImprimir.Enabled = True
                Else
                    datos.ShowErrorMessage("Error al guardar el Pedido.", DatosEmpresa.Nombre)
                End If
            Else
                Res = ModificarPedido()
                If Res = True Then
                    datos.ShowMessage("Pedido guardado correctamente.", DatosEmpresa.Nombre)
                Else
                    datos.ShowErrorMessage("Error al guardar el Pedido.", DatosEmpresa.Nombre)
                End If
            End If
        Else
            datos.ShowErrorMessage("Información incompleta en los datos del Pedido.", DatosEmpresa.Nombre)
        End If
        Cursor.Current = Cursors.Default
    End Sub
End Class
