Imports System.Data.SqlClient
Imports ClassDatos.datos

''' <summary>
''' Transfer of stock between two warehouses of the company. Each warehouse holds its own product
''' rows, matched by Identificador: saving the transfer (Transferencias and its lines) takes each
''' quantity out of the origin's product and adds it to the destination's, in one transaction.
''' </summary>
Public Class frmTransferenciasAlmacen
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmTransferenciasAlmacen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillAlmacenes(cbAlmacenOrigen)
        FillAlmacenes(cbAlmacenDestino)
        LimpiaTodo()
    End Sub

    Private Sub LimpiaTodo()
        txtidTransferencia.Text = ""
        lblNumero.Text = ""
        txtObservaciones.Text = ""
        txtIdentificador.Text = ""
        txtCantidad.Text = ""
        dgDetalle.Rows.Clear()
        cbAlmacenOrigen.Enabled = True
        cbAlmacenDestino.Enabled = True
        btnGuardar.Enabled = True
        btnImprimir.Enabled = False
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
    End Sub

    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress, txtCantidad.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnAgregar.PerformClick()
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Dim Origen As Integer = CInt(Val(CStr(cbAlmacenOrigen.SelectedValue)))
        Dim Destino As Integer = CInt(Val(CStr(cbAlmacenDestino.SelectedValue)))
        If Origen = 0 Or Destino = 0 Or Origen = Destino Then
            ShowErrorMessage("Seleccione almacenes de origen y destino distintos.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim Cantidad As Double = Val(txtCantidad.Text)
        If txtIdentificador.Text.Trim = "" Or Cantidad <= 0 Then
            ShowErrorMessage("Capture el producto y la cantidad.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim t As DataTable = fnConsultaINV("SELECT idProducto, Producto, ISNULL(Existencia,0) AS Existencia FROM Productos WHERE idEmpresa = @idEmpresa AND Identificador = @Identificador AND idAlmacen = @idAlmacen AND ISNULL(Estatus,'A') = 'A'",
                                           "@idEmpresa", DatosEmpresa.idEmpresa, "@Identificador", txtIdentificador.Text.Trim, "@idAlmacen", Origen)
        If t.Rows.Count = 0 Then
            ShowErrorMessage("El producto no existe en el almacén de origen.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim idDestino As Object = fnEjecutaINV("SELECT idProducto FROM Productos WHERE idEmpresa = @idEmpresa AND Identificador = @Identificador AND idAlmacen = @idAlmacen AND ISNULL(Estatus,'A') = 'A'",
                                               "@idEmpresa", DatosEmpresa.idEmpresa, "@Identificador", txtIdentificador.Text.Trim, "@idAlmacen", Destino)
        If idDestino Is Nothing OrElse IsDBNull(idDestino) Then
            ShowErrorMessage("El producto no existe en el almacén de destino.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim EnGrid As Double = 0
        For Each row As DataGridViewRow In dgDetalle.Rows
            If CInt(row.Cells("clidProducto").Value) = CInt(t.Rows(0)("idProducto")) Then EnGrid += CDbl(row.Cells("clCantidad").Value)
        Next
        If EnGrid + Cantidad > CDbl(t.Rows(0)("Existencia")) Then
            ShowErrorMessage("La cantidad es mayor que la existencia en el almacén de origen (" & CDbl(t.Rows(0)("Existencia")) & ").", DatosEmpresa.Nombre)
            Exit Sub
        End If
        dgDetalle.Rows.Add(t.Rows(0)("idProducto"), idDestino, txtIdentificador.Text.Trim, t.Rows(0)("Producto"), Cantidad)
        cbAlmacenOrigen.Enabled = False
        cbAlmacenDestino.Enabled = False
        txtIdentificador.Text = ""
        txtCantidad.Text = ""
        txtIdentificador.Focus()
    End Sub

    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If e.RowIndex >= 0 AndAlso dgDetalle.Columns(e.ColumnIndex).Name = "clBtnEliminar" AndAlso txtidTransferencia.Text = "" Then dgDetalle.Rows.RemoveAt(e.RowIndex)
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If dgDetalle.Rows.Count = 0 Then
            ShowErrorMessage("Agregue los productos a transferir.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Dim trans As SqlTransaction = cn.BeginTransaction
            Try
                Using cmd As SqlCommand = cn.CreateCommand
                    cmd.Transaction = trans
                    cmd.CommandText = "INSERT INTO Transferencias (idEmpresa, idAlmacenOrigen, idAlmacenDestino, Fecha, NumeroTransferencia, Observaciones, Estatus, idUsuario) " &
                        "SELECT @idEmpresa, @Origen, @Destino, GETDATE(), ISNULL(MAX(NumeroTransferencia),0) + 1, @Observaciones, 'A', @idUsuario FROM Transferencias WHERE idEmpresa = @idEmpresa; SELECT SCOPE_IDENTITY()"
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    cmd.Parameters.AddWithValue("@Origen", cbAlmacenOrigen.SelectedValue)
                    cmd.Parameters.AddWithValue("@Destino", cbAlmacenDestino.SelectedValue)
                    cmd.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                    cmd.Parameters.AddWithValue("@idUsuario", idUsuario)
                    Dim idTransferencia As Integer = CInt(cmd.ExecuteScalar())
                    For Each row As DataGridViewRow In dgDetalle.Rows
                        cmd.Parameters.Clear()
                        cmd.CommandText = "INSERT INTO TransferenciasDetalle (idTransferencia, idProducto, Cantidad, NoSeries) VALUES (@id, @idProducto, @Cantidad, ''); " &
                            "UPDATE Productos SET Existencia = ISNULL(Existencia,0) - @Cantidad WHERE idProducto = @idProducto; " &
                            "UPDATE Productos SET Existencia = ISNULL(Existencia,0) + @Cantidad WHERE idProducto = @idDestino"
                        cmd.Parameters.AddWithValue("@id", idTransferencia)
                        cmd.Parameters.AddWithValue("@idProducto", row.Cells("clidProducto").Value)
                        cmd.Parameters.AddWithValue("@idDestino", row.Cells("clidProductoDestino").Value)
                        cmd.Parameters.AddWithValue("@Cantidad", row.Cells("clCantidad").Value)
                        cmd.ExecuteNonQuery()
                    Next
                    cmd.Parameters.Clear()
                    cmd.CommandText = "SELECT NumeroTransferencia FROM Transferencias WHERE idTransferencia = @id"
                    cmd.Parameters.AddWithValue("@id", idTransferencia)
                    lblNumero.Text = "Transferencia " & CStr(cmd.ExecuteScalar())
                    trans.Commit()
                    txtidTransferencia.Text = CStr(idTransferencia)
                End Using
                btnGuardar.Enabled = False
                btnImprimir.Enabled = True
                ShowMessage("Transferencia guardada correctamente.", DatosEmpresa.Nombre)
            Catch ex As Exception
                trans.Rollback()
                ShowErrorMessage("Error al guardar la transferencia. " & ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If txtidTransferencia.Text = "" Then Exit Sub
        Dim frm As New frmImprimirTransferencia(CInt(txtidTransferencia.Text))
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
