Imports System.Data.SqlClient

''' <summary>
''' Captura los productos de una plantilla de factura masiva (PlantillaFacturaDetalle):
''' cantidad, precio y descuento por renglón, con el IVA del producto; Guardar reemplaza los
''' renglones guardados de la plantilla.
''' </summary>
Public Class frmFacturaPlantillaDetalle
    Private vidPlantillaFactura As Integer
    Private arrProducto() As String

    Public Sub New(ByVal idPlantillaFactura As Object)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidPlantillaFactura = CInt(Val(idPlantillaFactura))
        Dim vColumnas() As String = {"clidProducto", "id", "clIdentificador", "Identificador", "clProducto", "Producto", "clCantidad", "Cantidad", "clPrecioInicial", "Precio", "clPorcentajeDescuento", "% Desc.", "clDescuento", "Descuento", "clSubTotalSinDesc", "Subtotal", "clSubTotalConDesc", "Subtotal c/desc.", "clPorcientoIVA", "% IVA", "clIVA", "IVA", "clTotal", "Total", "clObservaciones", "Notas"}
        For i As Integer = 0 To vColumnas.Length - 1 Step 2
            dgDetalle.Columns.Add(vColumnas(i), vColumnas(i + 1))
        Next
        dgDetalle.Columns("clidProducto").Visible = False
        dgDetalle.Columns.Add(New DataGridViewButtonColumn With {.Name = "Eliminar", .HeaderText = "", .Text = "Eliminar", .UseColumnTextForButtonValue = True})
    End Sub

    Private Sub frmFacturaPlantillaDetalle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCantidad.Text = "1"
        txtPorcentajeDescuento.Text = "0"
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT FD.idProducto, isnull(P.Identificador,'') as Identificador, isnull(P.Producto,'') as Producto, isnull(FD.Cantidad,0) as Cantidad, isnull(FD.PrecioInicial,0) as PrecioInicial, isnull(FD.PorcentajeDescuentoDetalle,0) as PorcentajeDescuento, isnull(FD.Observaciones,'') as Observaciones, isnull(FD.PorcientoIVA,0) as PorcientoIVA FROM PlantillaFacturaDetalle FD LEFT JOIN Productos P ON P.idProducto = FD.idProducto WHERE FD.idPlantillaFactura = @id ORDER BY FD.idPlantillaFacturaDetalle", cn)
                cmd.Parameters.AddWithValue("@id", vidPlantillaFactura)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        AgregaRenglon(CStr(dr("idProducto")), CStr(dr("Identificador")), CStr(dr("Producto")), CDbl(dr("Cantidad")), CDbl(dr("PrecioInicial")), CDbl(dr("PorcentajeDescuento")), CDbl(dr("PorcientoIVA")) * 100, CStr(dr("Observaciones")))
                    End While
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>Adds a line with its amounts: discount, subtotal, VAT at the given rate and total, rounded to cents.</summary>
    Private Sub AgregaRenglon(ByVal idProducto As String, ByVal Identificador As String, ByVal Producto As String, ByVal Cantidad As Double, ByVal Precio As Double, ByVal PorcentajeDescuento As Double, ByVal PorcientoIVA As Double, ByVal Observaciones As String)
        Dim vSubTotal As Double = Math.Round(Cantidad * Precio, 2)
        Dim vDescuento As Double = Math.Round(vSubTotal * PorcentajeDescuento / 100, 2)
        Dim vIVA As Double = Math.Round((vSubTotal - vDescuento) * PorcientoIVA / 100, 2)
        dgDetalle.Rows.Add(idProducto, Identificador, Producto, Cantidad, Precio, PorcentajeDescuento, vDescuento, vSubTotal, vSubTotal - vDescuento, PorcientoIVA, vIVA, vSubTotal - vDescuento + vIVA, Observaciones)
    End Sub

    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then BuscaProducto()
    End Sub

    Private Function BuscaProducto() As Boolean
        arrProducto = fnLeerDatosProducto33(txtIdentificador.Text.Trim)
        If arrProducto(0) = "" Then
            lblNombreProducto.Text = ""
            ShowErrorMessage("El producto no existe.", DatosEmpresa.Nombre)
            txtIdentificador.Focus()
            Return False
        End If
        lblNombreProducto.Text = arrProducto(3)
        If Val(txtPrecio.Text) = 0 Then txtPrecio.Text = arrProducto(4)
        txtCantidad.Focus()
        Return True
    End Function

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If arrProducto Is Nothing OrElse arrProducto(0) = "" OrElse arrProducto(2) <> txtIdentificador.Text.Trim Then
            If Not BuscaProducto() Then Exit Sub
        End If
        If Not IsNumeric(txtCantidad.Text) OrElse CDbl(txtCantidad.Text) <= 0 OrElse Not IsNumeric(txtPrecio.Text) OrElse Not IsNumeric(txtPorcentajeDescuento.Text) OrElse CDbl(txtPorcentajeDescuento.Text) < 0 OrElse CDbl(txtPorcentajeDescuento.Text) > 100 Then
            ShowErrorMessage("Capture cantidad, precio y un descuento entre 0 y 100.", DatosEmpresa.Nombre)
            txtCantidad.Focus()
            Exit Sub
        End If
        Dim vTasaIVA As Double = Val(DatosEmpresaImpuestos.IVA) * Val(arrProducto(11))
        AgregaRenglon(arrProducto(0), arrProducto(2), arrProducto(3), CDbl(txtCantidad.Text), CDbl(txtPrecio.Text), CDbl(txtPorcentajeDescuento.Text), vTasaIVA, txtObservaciones.Text)
        txtIdentificador.Text = ""
        txtPrecio.Text = ""
        txtCantidad.Text = "1"
        txtPorcentajeDescuento.Text = "0"
        txtObservaciones.Text = ""
        lblNombreProducto.Text = ""
        arrProducto = Nothing
        txtIdentificador.Focus()
    End Sub

    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If e.RowIndex >= 0 AndAlso dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then dgDetalle.Rows.RemoveAt(e.RowIndex)
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Dim tr As SqlTransaction = cn.BeginTransaction()
            Try
                Using cmd As New SqlCommand("DELETE FROM PlantillaFacturaDetalle WHERE idPlantillaFactura = @id", cn, tr)
                    cmd.Parameters.AddWithValue("@id", vidPlantillaFactura)
                    cmd.ExecuteNonQuery()
                End Using
                For Each r As DataGridViewRow In dgDetalle.Rows
                    Using cmd As New SqlCommand("INSERT INTO PlantillaFacturaDetalle (idPlantillaFactura, idProducto, Cantidad, PrecioInicial, PrecioFinal, PorcentajeDescuentoDetalle, DescuentoDetalle, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, PorcientoIVA, ImporteIVA, TotalDetalle, Observaciones) VALUES (@id, @idProducto, @Cantidad, @PrecioInicial, @PrecioFinal, @PorcentajeDescuento, @Descuento, @SubTotalSinDesc, @SubTotalConDesc, @PorcientoIVA, @IVA, @Total, @Observaciones)", cn, tr)
                        With cmd.Parameters
                            .AddWithValue("@id", vidPlantillaFactura)
                            .AddWithValue("@idProducto", CInt(r.Cells("clidProducto").Value))
                            .AddWithValue("@Cantidad", CDbl(r.Cells("clCantidad").Value))
                            .AddWithValue("@PrecioInicial", CDbl(r.Cells("clPrecioInicial").Value))
                            .AddWithValue("@PrecioFinal", Math.Round(CDbl(r.Cells("clPrecioInicial").Value) * (1 - CDbl(r.Cells("clPorcentajeDescuento").Value) / 100), 6))
                            .AddWithValue("@PorcentajeDescuento", CDbl(r.Cells("clPorcentajeDescuento").Value))
                            .AddWithValue("@Descuento", CDbl(r.Cells("clDescuento").Value))
                            .AddWithValue("@SubTotalSinDesc", CDbl(r.Cells("clSubTotalSinDesc").Value))
                            .AddWithValue("@SubTotalConDesc", CDbl(r.Cells("clSubTotalConDesc").Value))
                            .AddWithValue("@PorcientoIVA", CDbl(r.Cells("clPorcientoIVA").Value) / 100)
                            .AddWithValue("@IVA", CDbl(r.Cells("clIVA").Value))
                            .AddWithValue("@Total", CDbl(r.Cells("clTotal").Value))
                            .AddWithValue("@Observaciones", CStr(If(r.Cells("clObservaciones").Value, "")))
                        End With
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                tr.Commit()
            Catch ex As Exception
                tr.Rollback()
                ShowErrorMessage("No se pudo guardar el detalle: " & ex.Message, DatosEmpresa.Nombre)
                Exit Sub
            End Try
        End Using
        ShowValidationMessage("Guardado correctamente.", DatosEmpresa.Nombre)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
