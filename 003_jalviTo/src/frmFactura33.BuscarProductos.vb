Imports System.Data.SqlClient
Imports ClassCFDi.CFDiNomina32


Imports ClassCFDiv33
Imports System.Text
Imports ClassDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports Newtonsoft.Json
Imports System.Web.HttpUtility
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    Public EditarArticulo As Boolean

    Friend WithEvents txtDatosEnvio As TextBox
    Friend WithEvents lblNombreCliente As Telerik.WinControls.UI.RadLabel
    Public WithEvents cbMoneda As ComboBox
    Public WithEvents dgProductoPresentacion As DataGridView
    Friend WithEvents clPrecioInicial As DataGridViewTextBoxColumn
    Friend WithEvents clObservaciones As DataGridViewTextBoxColumn

    Private Sub BuscarProductos()
        Using cnn As New SqlConnection(StringConection)

            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim Sql As New Text.StringBuilder
                Sql.Append("SELECT P.idProducto,isnull(ClaveProdServ,'') as ClaveProdServ, ")
                Sql.Append(" isnull(Modelo,'') as Modelo, ")
                Sql.Append("P.identificador,P.Producto,P.idAlmacen, A.Almacen,")
                Sql.Append("P.Precio, isnull(P.PrecioConIVA,P.Precio + (P.AplicaIVA * P.Precio * (dbo.fnIvaVigente(P.idEmpresa)/100))) as PrecioConIVA,")
                Sql.Append("isnull(P.Existencia,0) as Existencia, dbo.fnExistenciaBloqueada(idProducto) as EnPedido, isnull(P.Existencia,0)- dbo.fnExistenciaBloqueada(idProducto) as Disponible,")
                Sql.Append("isnull(P.PrecioMayorista, 0) as Precio2,")
                Sql.Append("isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5, ")
                Sql.Append("P.PrecioCompra + (P.AplicaIVA * P.PrecioCompra * (dbo.fnIvaVigente(P.idEmpresa)/100)) as PrecioCompra, ")
                Sql.Append("isnull(M.Descripcion,'PESOS') as Moneda, ")
                Sql.Append("dbo.fnControlInventario(P.idProducto) as ControlaInventario, ")
                Sql.Append("dbo.fnPorImporte(P.idProducto) as PorImporte ")
                Sql.Append("FROM Productos P ")
                Sql.Append("left outer JOIN Almacenes A on A.idAlmacen=P.idAlmacen  ")
                Sql.Append("left outer join Monedas M on P.idMoneda=M.idMoneda  ")
                Sql.Append("Where isNull(P.Estatus,'A') = 'A' and  P.idEmpresa =")
                Sql.Append(DatosEmpresa.idEmpresa)
                Sql.Append(" And (isnull(P.idAlmacen,0) = ")
                Sql.Append(idAlmacenUsuario)
                Sql.Append(" or " & idAlmacenUsuario & " =0) ")
                Sql.Append("and P.idproducto not in (Select PP.idProductoHijo From ProductoPresentacion PP where  PP.idProductoHijo<>PP.idProducto) ")
                If txtIdentificador.Text.Trim.Length > 0 Then
                    Dim sql1 As String = ""
                    Dim filtro As String = txtIdentificador.Text.Trim.Replace("'", "''")
                    sql1 = fnDameFiltroBusquedaNombreProducto(txtIdentificador.Text)
                    Sql.Append(" and (identificador like '%" & filtro & "%' ")
                    Sql.Append(" OR " & sql1)
                    Sql.Append(" Or  Producto2 like '%" & filtro & "%' ")
                    Sql.Append(" Or  CodigoDeBarras like '%" & filtro & "%' ")
                    Sql.Append(" Or  Modelo like '%" & filtro & "%') ")
                End If
                Sql.Append(" ORDER BY Producto")
                dgProductos.DataSource = datos.LoadDataSet(Sql.ToString, cnn)
                If CInt(ContaConfiguracion.DiasVigenciaPedido) = 0 Then
                    dgProductos.Columns("EnPedido").Visible = False
                End If
                dgProductos.Columns("idProducto").Visible = False
                dgProductos.Columns("idAlmacen").Visible = False
                dgProductos.Columns("ControlaInventario").Visible = False
                dgProductos.Columns("PrecioCompra").Visible = DatosUsuario.PrecioCompra
                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("PrecioCompra").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio2").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio3").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio4").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("Precio5").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductos.Columns("PrecioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Precio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("PrecioCompra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Precio2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Precio3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Precio4").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Precio5").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("EnPedido").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductos.Columns("Disponible").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgProductos.Columns("identificador").Width = 100
                dgProductos.Columns("Producto").Width = 250
                dgProductos.Columns("Precio").Width = 70
                dgProductos.Columns("PrecioConIVA").Width = 70
                dgProductos.Columns("PrecioCompra").Width = 70
                dgProductos.Columns("Precio2").Width = 70
                dgProductos.Columns("Precio3").Width = 70
                dgProductos.Columns("Precio4").Width = 70
                dgProductos.Columns("Precio5").Width = 70

                dgProductos.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using

    End Sub

    Private Sub dgProductos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Dim fila As Integer = e.RowIndex

        If fila >= 0 Then
            Dim idProducto As Integer
            Try
                idProducto = sender.Rows(fila).Cells("idProducto").Value
                If fila >= 0 Then
                    txtIdentificador.Text = sender.Rows(fila).Cells("Identificador").Value
                    arrDatosProducto = fnDatosProducto(idProducto)
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
            End Try
            txtCantidad.Focus()
        End If

    End Sub

    Private Sub txtCantidad_Enter(sender As Object, e As EventArgs) Handles txtCantidad.Enter
        dgProductos.Visible = False
    End Sub
    Private Sub dgClientes_Enter(sender As Object, e As System.EventArgs) Handles dgClientes.Enter
        If dgClientes.RowCount > 0 Then
            dgClientes.Rows(0).Selected = True
            dgClientes.CurrentCell = dgClientes.Rows(0).Cells(1)
        End If
    End Sub
    Private Sub dgProductos_Enter(sender As Object, e As System.EventArgs) Handles dgProductos.Enter
        If dgProductos.RowCount > 0 Then
            dgProductos.Rows(0).Selected = True
            dgProductos.CurrentCell = dgProductos.Rows(0).Cells(1)
        End If
    End Sub
    Private Sub txtTipoCambio_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTipoCambio.KeyPress
        NumConFracTextBox(sender, e)
    End Sub
    Function fnDatosMoneda(idMon As Integer) As String()
        Dim arr(3) As String
        Using cnn As New SqlConnection(StringConection)
            Try
                For i = 0 To 2
                    arr(i) = ""
                Next
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idMoneda,Descripcion,Abreviatura From Monedas Where idMoneda=@idMon "
                        .Parameters.AddWithValue("@idMon", idMon)
                        .Connection = cnn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader
                            dr.Read()
                            If dr.HasRows Then
                                arr(0) = dr("idMoneda")
                                arr(1) = dr("Descripcion")
                                arr(2) = dr("Abreviatura")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If cnn.State = ConnectionState.Open Then
                    cnn.Close()
                End If
            End Try
        End Using
        Return arr
    End Function
    Private Sub cbMoneda_Leave(sender As Object, e As EventArgs) Handles cbMoneda.Leave
        arrMoneda = fnDatosMoneda(cbMoneda.SelectedValue)
        ActualizaTotal()
    End Sub
    Private Sub dgClientes_Leave(sender As Object, e As EventArgs) Handles dgClientes.Leave
        Dim fila As Integer, idcliente As Integer
        Try
            If dgClientes.RowCount > 0 Then
                If dgClientes.SelectedCells.Count > 0 Then
                    fila = dgClientes.SelectedCells(1).RowIndex
                    idcliente = CInt(dgClientes.Rows(fila).Cells("idCliente").Value)
                    If fila >= 0 Then
                        cbComisionista.SelectedValue = dgClientes.Rows(fila).Cells("idComisionista").Value
                        txtCodigoCliente.Text = dgClientes.Rows(fila).Cells("RFC").Value
                        arrDatosCliente = fnDatosCliente(idcliente)
                    End If
                End If
            Else
                For y = 0 To 31
                    arrDatosCliente(y) = ""
                Next
                lblNombreCliente.Text = ""
                cbComisionista.SelectedValue = 0
                MessageBox.Show("Cliente no existe", DatosEmpresa.Nombre)
                txtCodigoCliente.Focus()
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione Cliente", DatosEmpresa.Nombre)
        End Try
        FillusoCFDi(cbUsoCfdi, txtCodigoCliente.Text.Length)

        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            cbUsoCfdi.SelectedValue = "P01"
            cbFormaPago.SelectedValue = 0
            cbMetodoPago.SelectedValue = "0"
            cbCondicionesPago.SelectedValue = 0

        Else
            If arrDatosCliente(30).Trim() <> "0" Then
                cbUsoCfdi.SelectedValue = arrDatosCliente(30)
            Else
                cbUsoCfdi.SelectedValue = ContaConfiguracion.idUsoCFDiDefault
            End If
        End If

        dgClientes.Visible = False
    End Sub

    Private Sub dgClientes_KeyDown(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub
    Private Sub dgClientes_KeyUp(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtDatosEnvio.Focus()
        End If
    End Sub
    Private Sub dgProductos_KeyDown(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub
    Private Sub dgProductos_KeyUp(sender As Object, e As KeyEventArgs) Handles dgProductos.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtCantidad.Focus()
        End If
    End Sub
    Private Sub BuscarProductoPresentacion()
        Using cnn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim Sql As New Text.StringBuilder
                Sql.Append("SELECT PP.idProductoPresentacion  ")
                Sql.Append(",PP.idProducto  ")
                Sql.Append(",PP.idProductoHijo  ")
                Sql.Append(",P.Producto as Descripcion  ")
                Sql.Append(",P.Precio as PrecioSinImpuestos  ")
                Sql.Append(",P.PrecioConIva as PrecioConImpuestos  ")
                Sql.Append(",PP.FactorExistencia  ")
                Sql.Append(",P.idUnidadMedida  ")
                Sql.Append(",isnull(UM.CLaveUnidadMedida,'') + ' | ' + isnull(UM.UnidadMedida,'') as UnidadMedida  ")
                Sql.Append(",P.CodigoDeBarras  ")
                Sql.Append(",PP.CantidadUnidadesIncluidas  ")
                Sql.Append("FROM ProductoPresentacion PP  with (NOLOCK)  ")
                Sql.Append("Inner join Productos P  with (NOLOCK) On P.idProducto=PP.idProductoHijo  ")
                Sql.Append("Inner Join UnidadMedida UM  with (NOLOCK) On P.idUnidadMedida=UM.idUnidadMedida  ")
                Sql.Append("And PP.idProducto=  ")
                Sql.Append(arrDatosProducto(0))
                Sql.Append(" ORDER BY FactorExistencia desc")
                dgProductoPresentacion.DataSource = datos.LoadDataSet(Sql.ToString, cnn)
                dgProductoPresentacion.Columns("PrecioSinImpuestos").HeaderText = "Precio"
                dgProductoPresentacion.Columns("PrecioConImpuestos").HeaderText = "Precio Final"
                dgProductoPresentacion.Columns("FactorExistencia").HeaderText = "Factor"
                dgProductoPresentacion.Columns("CantidadUnidadesIncluidas").HeaderText = "Contiene"
                dgProductoPresentacion.Columns("CodigoDeBarras").HeaderText = "Cod.Barras"
                dgProductoPresentacion.Columns("idProducto").Visible = False
                dgProductoPresentacion.Columns("idProductoHijo").Visible = False
                dgProductoPresentacion.Columns("idProductoPresentacion").Visible = False
                dgProductoPresentacion.Columns("idUnidadMedida").Visible = False
                dgProductoPresentacion.Columns("PrecioSinImpuestos").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductoPresentacion.Columns("PrecioConImpuestos").DefaultCellStyle.Format = "###,###,##0.00"
                dgProductoPresentacion.Columns("FactorExistencia").DefaultCellStyle.Format = "###,###,##0.000000"
                dgProductoPresentacion.Columns("PrecioSinImpuestos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductoPresentacion.Columns("PrecioConImpuestos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductoPresentacion.Columns("FactorExistencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductoPresentacion.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
    Private Sub dgProductos_Leave(sender As Object, e As EventArgs) Handles dgProductos.Leave
        If dgProductos.RowCount > 0 Then
            If dgProductos.SelectedCells.Count > 0 Then
                Dim fila As Integer, idProduct As Integer
                fila = dgProductos.SelectedCells(1).RowIndex
                idProduct = CInt(dgProductos.Rows(fila).Cells("idProducto").Value)
                If fila >= 0 Then
                    txtIdentificador.Text = dgProductos.Rows(fila).Cells("Identificador").Value
                    arrDatosProducto = fnDatosProducto(idProduct)

                    If CDbl(arrDatosProducto(46)) > 0 Then
                        dgProductos.Visible = False
                        dgProductoPresentacion.Visible = True
                        BuscarProductoPresentacion()
                        dgProductoPresentacion.Focus()
                        dgProductoPresentacion.Rows(0).Selected = True
                    End If

                End If

            End If
        End If
        dgProductos.Visible = False
    End Sub

    Private Sub dgDetalle_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentDoubleClick
        If btnGuardar.Enabled = False Then
            datos.ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
        Else
            If DatosUsuario.PtoVentaPrecio = "1" Then

                If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso (dgDetalle.Columns(e.ColumnIndex).Name = "clCantidad" Or dgDetalle.Columns(e.ColumnIndex).Name = "clPrecioInicial") Then
                    If vidNotaVenta <> 0 Then
                        datos.ShowErrorMessage("Esta factura corresponde a una nota de venta/ticket, no se puede modificar.", DatosEmpresa.Nombre)
                        Exit Sub
                    Else
                        EditarArticulo = False


                        editaArticulo(e.RowIndex)
                        ActualizaTotal()
                        Exit Sub

                    End If
                End If
            End If

            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then
            Else

                Dim fila As Integer
                Dim valorName As String
                fila = e.RowIndex

                valorName = InputBox("Observaciones al producto seleccionado", "Observaciones", sender.Rows(fila).Cells("clObservaciones").Value)
                If valorName.Length > 959 Then
                    valorName = valorName.Substring(0, 959)
                End If

                sender.Rows(fila).Cells("clObservaciones").Value = valorName
            End If

        End If

    End Sub

    Private Sub txtCodigoCliente_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigoCliente.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            dgClientes.Focus()

        End If
    End Sub


    Private Sub btnOtrosDatos_Click(sender As Object, e As EventArgs) Handles btnOtrosDatos.Click
        Dim frmCartaPorte As New frmCartaPorteDetalle33(txtidFactura.Text)
        frmCartaPorte.StartPosition = FormStartPosition.CenterScreen
        frmCartaPorte.ShowDialog()
    End Sub



End Class
