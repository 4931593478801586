Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' La comanda de una mesa: los productos que pide, con sus complementos, modificadores y
''' observaciones. Enviar guarda los renglones nuevos en RestaurantComanda, en la cuenta abierta
''' de la mesa (RestaurantCuenta), que se abre con el primer envío.
''' </summary>
Public Class frmComandero
    Private ld_idMesero As Integer
    Private ld_NombreMesero As String
    Private ld_idZona As Integer
    Private ld_idMesa As Integer
    Private ld_idCuenta As Integer
    ' Renglones ya enviados que el mesero quitó; se cancelan al enviar.
    Private ld_Cancelados As New List(Of Integer)

    Public Sub New(ByVal vidMesero As Integer, ByVal vNombreMesero As String, ByVal vidZona As Integer, ByVal vidMesa As Integer)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ld_idMesero = vidMesero
        ld_NombreMesero = vNombreMesero
        ld_idZona = vidZona
        ld_idMesa = vidMesa
        InitializeComponent()
    End Sub

    Private Sub frmComandero_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblMesa.Text = "Mesa: " & CStr(fnEjecutaINV("Select Nombre from RestaurantMesas where idMesa = @idMesa", "@idMesa", ld_idMesa)) & "   Mesero: " & ld_NombreMesero
        ld_idCuenta = CInt(If(fnEjecutaINV("Select top 1 idCuenta from RestaurantCuenta where idMesa = @idMesa and Estatus = 'A' order by idCuenta desc", "@idMesa", ld_idMesa), 0))
        If ld_idCuenta <> 0 Then
            Dim vRenglones As DataTable = fnConsultaINV("Select RC.idComanda, RC.idProducto, P.Producto, RC.Cantidad, RC.PrecioFinal, isnull(RC.Observaciones,'') as Observaciones " &
                "from RestaurantComanda RC Inner Join Productos P On P.idProducto = RC.idProducto where RC.idCuenta = @idCuenta and RC.Estatus = 'A' order by RC.idComanda", "@idCuenta", ld_idCuenta)
            For Each vRow As DataRow In vRenglones.Rows
                dgComanda.Rows.Add(vRow("idComanda"), vRow("idProducto"), vRow("Producto"), CDbl(vRow("Cantidad")), CDbl(vRow("PrecioFinal")), CDbl(vRow("Cantidad")) * CDbl(vRow("PrecioFinal")), vRow("Observaciones"))
            Next
        End If
        BuscarProductos()
        ActualizaTotal()
    End Sub

    Private Sub BuscarProductos()
        dgProductos.DataSource = fnConsultaINV("Select P.idProducto, P.Identificador, P.Producto, isnull(P.PrecioConIVA, isnull(P.Precio,0) * (1 + CASE WHEN P.AplicaIVA > 0 THEN dbo.fnIvaVigente(P.idEmpresa) / 100 ELSE 0 END)) as Precio from Productos P " &
            "where isnull(P.Estatus,'A') = 'A' and P.idEmpresa = @idEmpresa and (P.Identificador like @Texto or " & fnDameFiltroBusquedaNombreProducto(txtBuscar.Text) & ") order by P.Producto",
            "@idEmpresa", DatosEmpresa.idEmpresa, "@Texto", "%" & txtBuscar.Text.Trim & "%")
        dgProductos.Columns("idProducto").Visible = False
    End Sub

    Private Sub txtBuscar_TextChanged(sender As Object, e As EventArgs) Handles txtBuscar.TextChanged
        BuscarProductos()
    End Sub

    Private Sub ActualizaTotal()
        Dim vTotal As Double = 0
        For Each vRow As DataGridViewRow In dgComanda.Rows
            vTotal += Val(vRow.Cells("clImporte").Value)
        Next
        lblTotal.Text = "Total: " & Format(vTotal, "c")
    End Sub

    Private Sub AgregaProducto(ByVal vidProducto As Integer, ByVal vPrecioCero As Boolean)
        Dim vProducto As DataTable = fnConsultaINV("Select Producto, isnull(PrecioConIVA, isnull(Precio,0) * (1 + CASE WHEN AplicaIVA > 0 THEN dbo.fnIvaVigente(idEmpresa) / 100 ELSE 0 END)) as Precio from Productos where idProducto = @idProducto", "@idProducto", vidProducto)
        If vProducto.Rows.Count = 0 Then Exit Sub
        Dim vCantidad As Double = Math.Max(1, Val(txtCantidad.Text))
        Dim vPrecio As Double = If(vPrecioCero, 0, CDbl(vProducto.Rows(0)("Precio")))
        dgComanda.Rows.Add(0, vidProducto, vProducto.Rows(0)("Producto"), vCantidad, vPrecio, vCantidad * vPrecio, "")
        dgComanda.CurrentCell = dgComanda.Rows(dgComanda.Rows.Count - 1).Cells("clProducto")
        txtCantidad.Text = "1"
        ActualizaTotal()
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If dgProductos.CurrentRow Is Nothing Then
            datos.ShowErrorMessage("Seleccione el producto.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        AgregaProducto(dgProductos.CurrentRow.Cells("idProducto").Value, False)
    End Sub

    Private Sub dgProductos_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgProductos.CellDoubleClick
        If e.RowIndex >= 0 Then btnAgregar.PerformClick()
    End Sub

    Private Function fnRenglonActual() As DataGridViewRow
        If dgComanda.CurrentRow Is Nothing Then datos.ShowErrorMessage("Seleccione el renglón de la comanda.", DatosEmpresa.Nombre)
        Return dgComanda.CurrentRow
    End Function

    Private Sub btnComplementos_Click(sender As Object, e As EventArgs) Handles btnComplementos.Click
        Dim vRow As DataGridViewRow = fnRenglonActual()
        If vRow Is Nothing Then Exit Sub
        Dim frm As New frmRestaurantComplemento(vRow.Cells("clidProducto").Value)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        If vidProductoComplemento <> 0 Then AgregaProducto(vidProductoComplemento, False)
    End Sub

    Private Sub btnModificadores_Click(sender As Object, e As EventArgs) Handles btnModificadores.Click
        Dim vRow As DataGridViewRow = fnRenglonActual()
        If vRow Is Nothing Then Exit Sub
        Dim frm As New frmRestaurantModificador(vRow.Cells("clidProducto").Value)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        ' Los modificadores (sin cebolla, término...) van sin precio.
        If vidProductoModificador <> 0 Then AgregaProducto(vidProductoModificador, True)
    End Sub

    Private Sub btnObservaciones_Click(sender As Object, e As EventArgs) Handles btnObservaciones.Click
        Dim vRow As DataGridViewRow = fnRenglonActual()
        If vRow Is Nothing Then Exit Sub
        ObservacionConceptoComanda = vRow.Cells("clObservaciones").Value.ToString
        Dim frm As New frmRestaurantObservaciones(vRow.Index, ObservacionConceptoComanda)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        vRow.Cells("clObservaciones").Value = ObservacionConceptoComanda
    End Sub

    Private Sub btnEditar_Click(sender As Object, e As EventArgs) Handles btnEditar.Click
        Dim vRow As DataGridViewRow = fnRenglonActual()
        If vRow Is Nothing Then Exit Sub
        If vRow.Cells("clidComanda").Value <> 0 And DatosMesero.EditarArticulo <> "1" Then
            datos.ShowErrorMessage("No tiene permiso para editar artículos enviados.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        EditarArticulo = False
        nuevoObservacionCuentaDetalle = ""
        Dim frm As New frmRestaurantEditarArticulo(vRow.Cells("clCantidad").Value.ToString, "0")
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        If EditarArticulo Then
            vRow.Cells("clCantidad").Value = nuevaCantidad
            vRow.Cells("clPrecio").Value = Math.Round(CDbl(vRow.Cells("clPrecio").Value) * (1 - nuevoPorientoDescuento / 100), 2)
            vRow.Cells("clImporte").Value = nuevaCantidad * CDbl(vRow.Cells("clPrecio").Value)
            If nuevoObservacionCuentaDetalle <> "" Then vRow.Cells("clObservaciones").Value = nuevoObservacionCuentaDetalle
            vRow.Cells("clEditado").Value = True
            ActualizaTotal()
        End If
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim vRow As DataGridViewRow = fnRenglonActual()
        If vRow Is Nothing Then Exit Sub
        If vRow.Cells("clidComanda").Value <> 0 Then
            If DatosMesero.EliminarArticulo <> "1" Then
                datos.ShowErrorMessage("No tiene permiso para eliminar artículos enviados.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            ld_Cancelados.Add(vRow.Cells("clidComanda").Value)
        End If
        dgComanda.Rows.Remove(vRow)
        ActualizaTotal()
    End Sub

    ''' <summary>Guarda la comanda: abre la cuenta de la mesa si no la hay, y escribe los renglones nuevos, editados y cancelados.</summary>
    Private Sub btnEnviar_Click(sender As Object, e As EventArgs) Handles btnEnviar.Click
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction
                Try
                    Dim cm As New SqlCommand("", cn, tr)
                    If ld_idCuenta = 0 Then
                        cm.CommandText = "INSERT INTO RestaurantCuenta (Estatus, idMesa, idFactura, Fecha, NumeroCuenta, Total, idMesero, NombreTicket, idUsuario) " &
                            "VALUES ('A', @idMesa, 0, GETDATE(), '', 0, @idMesero, @NombreTicket, @idUsuario); SELECT SCOPE_IDENTITY()"
                        cm.Parameters.AddWithValue("@idMesa", ld_idMesa)
                        cm.Parameters.AddWithValue("@idMesero", ld_idMesero)
                        cm.Parameters.AddWithValue("@NombreTicket", lblMesa.Text)
                        cm.Parameters.AddWithValue("@idUsuario", idUsuario)
                        ld_idCuenta = CInt(cm.ExecuteScalar())
                        cm.Parameters.Clear()
                        cm.CommandText = "UPDATE RestaurantCuenta SET NumeroCuenta = @idCuenta WHERE idCuenta = @idCuenta; UPDATE RestaurantMesas SET cantidadPersonas = @Personas WHERE idMesa = @idMesa"
                        cm.Parameters.AddWithValue("@idCuenta", ld_idCuenta)
                        cm.Parameters.AddWithValue("@Personas", Math.Max(1, vCantidadPersonas))
                        cm.Parameters.AddWithValue("@idMesa", ld_idMesa)
                        cm.ExecuteNonQuery()
                    End If
                    For Each vidComanda As Integer In ld_Cancelados
                        cm.Parameters.Clear()
                        cm.CommandText = "UPDATE RestaurantComanda SET Estatus = 'C' WHERE idComanda = @idComanda"
                        cm.Parameters.AddWithValue("@idComanda", vidComanda)
                        cm.ExecuteNonQuery()
                    Next
                    For Each vRow As DataGridViewRow In dgComanda.Rows
                        cm.Parameters.Clear()
                        If vRow.Cells("clidComanda").Value = 0 Then
                            cm.CommandText = "INSERT INTO RestaurantComanda (idCuenta, Estatus, idProducto, Cantidad, PrecioFinal, Observaciones) VALUES (@idCuenta, 'A', @idProducto, @Cantidad, @PrecioFinal, @Observaciones)"
                            cm.Parameters.AddWithValue("@idCuenta", ld_idCuenta)
                            cm.Parameters.AddWithValue("@idProducto", vRow.Cells("clidProducto").Value)
                        ElseIf vRow.Cells("clEditado").Value = True Then
                            cm.CommandText = "UPDATE RestaurantComanda SET Cantidad = @Cantidad, PrecioFinal = @PrecioFinal, Observaciones = @Observaciones WHERE idComanda = @idComanda"
                            cm.Parameters.AddWithValue("@idComanda", vRow.Cells("clidComanda").Value)
                        Else
                            Continue For
                        End If
                        cm.Parameters.AddWithValue("@Cantidad", CDec(vRow.Cells("clCantidad").Value))
                        cm.Parameters.AddWithValue("@PrecioFinal", CDec(vRow.Cells("clPrecio").Value))
                        cm.Parameters.AddWithValue("@Observaciones", vRow.Cells("clObservaciones").Value.ToString)
                        cm.ExecuteNonQuery()
                    Next
                    cm.Parameters.Clear()
                    cm.CommandText = "UPDATE RestaurantCuenta SET Total = (SELECT isnull(sum(Cantidad * PrecioFinal),0) FROM RestaurantComanda WHERE idCuenta = @idCuenta and Estatus = 'A') WHERE idCuenta = @idCuenta"
                    cm.Parameters.AddWithValue("@idCuenta", ld_idCuenta)
                    cm.ExecuteNonQuery()
                    tr.Commit()
                Catch ex As Exception
                    tr.Rollback()
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    Exit Sub
                End Try
            End Using
        End Using
        DesdeComanda = True
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
