Imports System.Data.SqlClient
Imports ClassDatos

Partial Public Class frmCotizacionesCristal
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>Set by frmEditarArticuloCotizaciones: True when the user accepted the new quantity and price.</summary>
    Public EditarArticulo As Boolean
    Public nuevaCantidad As Double
    Public nuevoPrecio As Double

    Private dragBoxFromMouseDown As Rectangle
    Private rowIndexFromMouseDown As Integer
    Private rowIndexOfItemUnderMouseToDrop As Integer

    Private Sub frmCotizacionesCristal_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtPorcentajeDescuento.Enabled = DatosUsuario.PtoVentaDescuento
        txtDescuento.Enabled = DatosUsuario.PtoVentaDescuento
        txtCosto.Visible = DatosUsuario.PrecioCompra
        lblCosto.Visible = DatosUsuario.PrecioCompra
        If DatosEmpresaImpuestos.IVA = "" Then fnCargarDatosEmpresaImpuestos(DatosEmpresa.idEmpresa)
        cbServicioCristal.Items.Clear()
        cbServicioCristal.Items.AddRange(New Object() {"NO", "SI"})
        FillMonedas(cbMoneda)
        LimpiaTodo()
        btnBuscarCliente.Focus()
    End Sub

    ''' <summary>Resets the form for a new glass quote.</summary>
    Public Sub LimpiaTodo()
        btnImprimir.Enabled = False
        txtidCotizacion.Text = ""
        txtNumeroCotizacion.Text = ""
        txtFecha.Text = fnFechaServidor()
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtCodigoCliente.Text = ""
        txtNombreCliente.Text = ""
        txtObservaciones.Text = ""
        txtDescuento.Text = "0"
        txtRutaPDF.Text = ""
        lblFacturado.Text = "NO Facturada"
        lblSaldo.Text = Format(0, "c")
        cbMoneda.SelectedValue = 1
        arrMoneda = fnDatosMoneda(1)
        cbServicioCristal.SelectedIndex = 1
        chkImprimirClave.Checked = True
        chlImprimirModelo.Checked = True
        For i As Integer = 0 To 32
            arrDatosCliente(i) = ""
        Next
        LimpiaCamposDetalle()
        dgDetalle.Rows.Clear()
        ActualizaTotal()
        Buscando = False
    End Sub

    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        lblNombreProducto.Text = ""
        txtCantidad.Text = "0"
        txtPrecio.Text = "0"
        txtIVA.Text = "0"
        txtPorcentajeDescuento.Text = txtDescuento.Text
        For Each t As TextBox In New TextBox() {txtLargo, txtAncho, txtLado1, txtLado2, txtLado3, txtLado4}
            t.Text = "0"
        Next
        For i As Integer = 0 To 60
            arrDatosProducto(i) = ""
        Next
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Function fnDatosMoneda(ByVal idMon As Object) As String()
        Return fnDatosMonedaVEN(idMon)
    End Function

    ''' <summary>The customer's data (0 id, 3 name, 4 RFC, 5-14 address, 17 mail, 20 price list, 23 discount); a found customer shows its name and discount.</summary>
    Private Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrCte(32) As String
        For j As Integer = 0 To 32
            arrCte(j) = ""
        Next
        If Val(idCli) = 0 Then Return arrCte
        Dim campos() As String = {"idCliente", "idEmpresa", "CodigoCliente", "Nombre", "RFC", "Calle", "NumeroExterior", "NumeroInterior", "Colonia", "Localidad", "Referencia", "Municipio", "Estado",
                                  "Pais", "CodigoPostal", "Contacto", "Telefonos", "email", "PaginaWeb", "NumCtaPago", "isMayorista", "Saldo", "LimiteCredito", "PorcentajeDescuento"}
        Using conn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SPBuscarClienteXID", conn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@idCli", Val(idCli))
                conn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        For j As Integer = 0 To campos.Length - 1
                            If Not IsDBNull(dr(campos(j))) Then arrCte(j) = CStr(dr(campos(j)))
                        Next
                        txtNombreCliente.Text = arrCte(3)
                        txtDescuento.Text = If(arrCte(23) = "", "0", arrCte(23))
                        txtPorcentajeDescuento.Text = txtDescuento.Text
                    End If
                End Using
            End Using
        End Using
        Return arrCte
    End Function

    ''' <summary>
    ''' The product's data (0 id, 2 identifier, 3 name, 4 price of the customer's list, 7 unit, 11
    ''' applies IVA, 16 purchase price, 26 exempt); a found product shows its name, price and IVA rate.
    ''' </summary>
    Private Function fnDatosProducto(ByVal idProd As Integer) As String()
        Dim arrProd(60) As String
        For j As Integer = 0 To 60
            arrProd(j) = ""
        Next
        Dim precios(5) As Double
        Using conn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT P.idProducto, P.Identificador, P.Producto, ISNULL(P.Precio,0) AS Precio, ISNULL(P.PrecioMayorista,0) AS PrecioMayorista, ISNULL(P.Precio3,0) AS Precio3, " &
                    "ISNULL(P.Precio4,0) AS Precio4, ISNULL(P.Precio5,0) AS Precio5, ISNULL(UM.UnidadMedida,'') AS UnidadMedida, CASE WHEN P.AplicaIVA < 0 THEN 0 ELSE ISNULL(P.AplicaIVA,0) END AS AplicaIVA, " &
                    "ISNULL(P.PrecioCompra,0) AS PrecioCompra, CASE WHEN P.AplicaIVA < 0 THEN 1 ELSE 0 END AS Exento FROM Productos P LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida " &
                    "WHERE P.idProducto = @idProd AND ISNULL(P.Estatus,'A') = 'A'", conn)
                cmd.Parameters.AddWithValue("@idProd", idProd)
                conn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If Not dr.Read Then Return arrProd
                    For Each c As KeyValuePair(Of Integer, String) In New Dictionary(Of Integer, String) From {{0, "idProducto"}, {2, "Identificador"}, {3, "Producto"}, {7, "UnidadMedida"}, {11, "AplicaIVA"}, {16, "PrecioCompra"}, {26, "Exento"}}
                        arrProd(c.Key) = If(IsDBNull(dr(c.Value)), "", CStr(dr(c.Value)))
                    Next
                    Dim cols() As String = {"Precio", "PrecioMayorista", "Precio3", "Precio4", "Precio5"}
                    For k As Integer = 0 To 4
                        precios(k) = CDbl(dr(cols(k)))
                    Next
                End Using
            End Using
        End Using
        ' The customer's price list picks Precio, PrecioMayorista or Precio3-5.
        Dim Lista As Integer = CInt(Val(arrDatosCliente(20)))
        arrProd(4) = precios(If(Lista >= 0 AndAlso Lista <= 4, Lista, 0))
        lblNombreProducto.Text = arrProd(3)
        txtPrecio.Text = arrProd(4)
        txtIVA.Text = CDbl(DatosEmpresaImpuestos.IVA) * CInt(arrProd(11))
        Return arrProd
    End Function

    Private Sub txtCodigoCliente_MouseEnter(sender As Object, e As EventArgs) Handles txtCodigoCliente.MouseEnter
        If String.IsNullOrEmpty(txtCodigoCliente.Text) Then
            ToolTip1.SetToolTip(txtCodigoCliente, "Teclee RFC del cliente.")
        Else
            ToolTip1.SetToolTip(txtCodigoCliente, "Nombre    : " & arrDatosCliente(3) & vbCr & "RFC       : " & arrDatosCliente(4) & vbCr & "Calle     : " & arrDatosCliente(5) & vbCr &
                                "Colonia   : " & arrDatosCliente(8) & vbCr & "Municipio : " & arrDatosCliente(11) & vbCr & "Estado    : " & arrDatosCliente(12))
        End If
    End Sub

    Private Sub btnBuscarCliente_Click(sender As Object, e As EventArgs) Handles btnBuscarCliente.Click
        Using frm As New frmClientes
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.txtRFC.Text = txtCodigoCliente.Text
            frm.ShowDialog()
            txtCodigoCliente.Text = frm.txtRFC.Text
            arrDatosCliente = fnDatosCliente(frm.txtidCliente.Text)
        End Using
        dgClientes.Visible = False
        txtNombreCliente.Focus()
    End Sub

    Private Sub btnBuscarProducto_Click(sender As Object, e As EventArgs) Handles btnBuscarProducto.Click
        Dim vf As New frmProductos
        vf.StartPosition = FormStartPosition.CenterScreen
        vf.ShowDialog()
        txtIdentificador.Text = vf.txtIdentificador.Text
        txtIdentificador.Focus()
    End Sub

    ''' <summary>Loads a saved quote in the general quote search; glass quotes are found there too.</summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscando = True
        Dim vf As New frmBuscarCotizacion
        vf.Destino = Me
        vf.StartPosition = FormStartPosition.CenterScreen
        vf.ShowDialog()
    End Sub

    ''' <summary>Loads a saved quote, header and lines with their measures, to be changed (while not invoiced) or printed.</summary>
    Public Sub CargarCotizacion(ByVal idCotizacion As Integer)
        Dim t As New DataTable
        Using cnn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT C.*, ISNULL(CL.RFC,'') AS RFC, dbo.fnCotizacionTotalCobrado(C.idCotizacion) AS Pagado FROM Cotizaciones C LEFT JOIN Cliente CL ON CL.idCliente = C.idCliente WHERE C.idCotizacion = @id", cnn)
                da.SelectCommand.Parameters.AddWithValue("@id", idCotizacion)
                da.Fill(t)
            End Using
        End Using
        If t.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = t.Rows(0)
        Dim Texto = Function(c As String) If(IsDBNull(r(c)), "", CStr(r(c)))
        LimpiaTodo()
        Buscando = True
        txtidCotizacion.Text = CStr(idCotizacion)
        txtNumeroCotizacion.Text = Texto("NumeroCotizacion")
        If Not IsDBNull(r("Fecha")) Then txtFecha.Text = Format(CDate(r("Fecha")), "dd/MM/yyyy")
        txtCodigoCliente.Text = Texto("RFC")
        arrDatosCliente = fnDatosCliente(Texto("idCliente"))
        dgClientes.Visible = False
        txtNombreCliente.Text = Texto("NombreCliente")
        txtDescuento.Text = CStr(Val(Texto("PorcentajeDescuento")))
        txtObservaciones.Text = Texto("Observaciones")
        txtRutaPDF.Text = Texto("RutaPDF")
        cbMoneda.SelectedValue = CInt(Val(If(Texto("idMoneda") = "", "1", Texto("idMoneda"))))
        arrMoneda = fnDatosMoneda(cbMoneda.SelectedValue)
        lblFacturado.Text = If(Val(Texto("idFactura")) = 0, "NO Facturada", "Facturada")
        lblSaldo.Text = Format(CDbl(r("Pagado")), "c")
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT D.*, ISNULL(P.Producto,'') AS Producto, ISNULL(UM.UnidadMedida,'') AS UnidadMedida FROM CotizacionesDetalle D LEFT JOIN Productos P ON P.idProducto = D.idProducto " &
                    "LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE D.idCotizacion = @id ORDER BY D.idCotizacionDetalle", cn)
                cmd.Parameters.AddWithValue("@id", idCotizacion)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    Dim campos As New Dictionary(Of String, String) From {{"clidProducto", "idProducto"}, {"clProducto", "Producto"}, {"clCantidad", "Cantidad"}, {"clPrecioInicial", "Precio"},
                        {"clPorcentajeDescuento", "PorcentajeDescuento"}, {"clDescuento", "DescuentoDetalle"}, {"clIVA", "IvaDetalle"}, {"clSubTotalConDesc", "SubTotalConDescuentoDetalle"},
                        {"clTotal", "TotalDetalle"}, {"clUnidadMedida", "UnidadMedida"}, {"clObservaciones", "ObservacionesDetalle"}, {"clPrecioCompra", "Costo"}, {"clPorcientoIVA", "PorcientoIVA"},
                        {"clExento", "Exento"}, {"clPrecioFinal", "PrecioFinal"}, {"clSubTotalSinDesc", "SubTotalSinDescuentoDetalle"}, {"clLargoCristal", "LargoCristal"}, {"clAnchoCristal", "AnchoCristal"},
                        {"clesServicioCristal", "esServicioCristal"}, {"clLado1", "Lado1"}, {"clLado2", "Lado2"}, {"clLado3", "Lado3"}, {"clLado4", "Lado4"}}
                    While dr.Read
                        Dim fila As DataGridViewRow = dgDetalle.Rows(dgDetalle.Rows.Add())
                        For Each c As KeyValuePair(Of String, String) In campos
                            fila.Cells(c.Key).Value = If(IsDBNull(dr(c.Value)), If(c.Key = "clObservaciones", "", CObj(0)), dr(c.Value))
                        Next
                        fila.Cells("clIEPS").Value = 0
                        fila.Cells("clPorcientoIEPS").Value = 0
                        fila.Cells("clesServicioCristal").Value = CStr(fila.Cells("clesServicioCristal").Value)
                    End While
                End Using
            End Using
        End Using
        ActualizaTotal()
        btnImprimir.Enabled = True
    End Sub

    ''' <summary>Enter in a line field adds the line.</summary>
    Private Sub Detalles_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCantidad.KeyPress, txtPrecio.KeyPress, txtPorcentajeDescuento.KeyPress, txtIVA.KeyPress,
            txtLargo.KeyPress, txtAncho.KeyPress, txtLado1.KeyPress, txtLado2.KeyPress, txtLado3.KeyPress, txtLado4.KeyPress
        NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnAgregar.PerformClick()
    End Sub

    Private Sub txtIVA_Leave(sender As Object, e As EventArgs) Handles txtIVA.Leave
        If String.IsNullOrEmpty(txtIVA.Text) Then txtIVA.Text = "0.00"
        SoloPorcientos(sender)
    End Sub

    ''' <summary>
    ''' Adds one glass line: quantity (the area or the edge length the measures give) times the net
    ''' price, less the discount, plus IVA at the line's rate; the measures and whether it is a
    ''' service go with the line.
    ''' </summary>
    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        If arrDatosProducto(0) = "" OrElse Val(txtCantidad.Text) = 0 OrElse Val(txtPrecio.Text) = 0 Then
            datos.ShowErrorMessage("Información incompleta en los datos del producto.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim cantidad As Double = CDbl(txtCantidad.Text)
        Dim precio As Double = Math.Round(CDbl(txtPrecio.Text), 6)
        Dim pIva As Double = Math.Round(Val(txtIVA.Text) / 100, 6)
        Dim pDesc As Double = Val(txtPorcentajeDescuento.Text) / 100
        Dim subTotalSinDesc As Double = Math.Round(cantidad * precio, 2)
        Dim descuento As Double = Math.Round(subTotalSinDesc * pDesc, 2)
        Dim subTotalConDesc As Double = Math.Round(subTotalSinDesc - descuento, 2)
        Dim iva As Double = Math.Round(subTotalConDesc * pIva, 2)
        Dim r As DataGridViewRow = dgDetalle.Rows(dgDetalle.Rows.Add())
        Dim valores As New Dictionary(Of String, Object) From {{"clidProducto", arrDatosProducto(0)}, {"clProducto", arrDatosProducto(3)}, {"clCantidad", cantidad}, {"clPrecioInicial", precio},
            {"clPorcentajeDescuento", pDesc}, {"clDescuento", descuento}, {"clIVA", iva}, {"clSubTotalConDesc", subTotalConDesc}, {"clTotal", subTotalConDesc + iva}, {"clUnidadMedida", arrDatosProducto(7)},
            {"clObservaciones", ""}, {"clPrecioCompra", Math.Round(cantidad * Val(arrDatosProducto(16)), 2)}, {"clIEPS", 0}, {"clPorcientoIVA", pIva}, {"clPorcientoIEPS", 0},
            {"clExento", Val(arrDatosProducto(26))}, {"clPrecioFinal", Math.Round(precio * (1 + pIva), 6)}, {"clSubTotalSinDesc", subTotalSinDesc}, {"clLargoCristal", Val(txtLargo.Text)},
            {"clAnchoCristal", Val(txtAncho.Text)}, {"clesServicioCristal", CStr(Math.Max(cbServicioCristal.SelectedIndex, 0))}, {"clLado1", Val(txtLado1.Text)}, {"clLado2", Val(txtLado2.Text)},
            {"clLado3", Val(txtLado3.Text)}, {"clLado4", Val(txtLado4.Text)}}
        For Each v As KeyValuePair(Of String, Object) In valores
            r.Cells(v.Key).Value = v.Value
        Next
        If CStr(r.Cells("clesServicioCristal").Value) = "0" Then r.DefaultCellStyle.BackColor = Color.RosyBrown
        ActualizaTotal()
        LimpiaCamposDetalle()
        txtIdentificador.Focus()
    End Sub

    ''' <summary>Sums the lines into the quote's totals and cost, and writes the total in words in the quote's currency.</summary>
    Private Sub ActualizaTotal()
        Dim STotal, Descuento, SubTotalConDesc, IVA, Total, Costo As Double
        For Each r As DataGridViewRow In dgDetalle.Rows
            STotal += Val(CStr(r.Cells("clSubTotalSinDesc").Value))
            Descuento += Val(CStr(r.Cells("clDescuento").Value))
            SubTotalConDesc += Val(CStr(r.Cells("clSubTotalConDesc").Value))
            IVA += Val(CStr(r.Cells("clIVA").Value))
            Total += Val(CStr(r.Cells("clTotal").Value))
            Costo += Val(CStr(r.Cells("clPrecioCompra").Value))
        Next
        txtSubTotalSinDesc.Text = Format(STotal, "c")
        txtTotalDescuento.Text = Format(Descuento, "c")
        txtSubTotalConDesc.Text = Format(SubTotalConDesc, "c")
        txtTotalIVA.Text = Format(IVA, "c")
        txtTotal.Text = Format(Math.Round(Total, 2), "c")
        txtCosto.Text = Format(Math.Round(Costo, 2), "c")
        Dim convertidor As New Numalet
        convertidor.MascaraSalidaDecimal = "00/100 " & arrMoneda(2)
        convertidor.SeparadorDecimalSalida = arrMoneda(1) & " "
        lblCantidadLetras.Text = convertidor.ToCustomCardinal(Math.Round(Total, 2)).ToUpper
    End Sub

    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If e.RowIndex >= 0 AndAlso dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar" Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        End If
    End Sub

    Private Sub Grid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgDetalle.MouseDown
        rowIndexFromMouseDown = dgDetalle.HitTest(e.X, e.Y).RowIndex
        If rowIndexFromMouseDown <> -1 Then
            Dim dragSize As Size = SystemInformation.DragSize
            dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
        Else
            dragBoxFromMouseDown = Rectangle.Empty
        End If
    End Sub

    ''' <summary>A new quote is saved with the next number; a saved one is changed while it is not invoiced.</summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If dgDetalle.RowCount = 0 OrElse arrDatosCliente(0) = "" Then
            datos.ShowErrorMessage("Información incompleta en los datos de la Cotización.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If txtidCotizacion.Text = "" Then
            If GuardarCotizacion() Then
                datos.ShowMessage("Cotización guardada correctamente.", DatosEmpresa.Nombre)
                btnImprimir.Enabled = True
            Else
                datos.ShowErrorMessage("Error al guardar la cotización.", DatosEmpresa.Nombre)
            End If
        ElseIf lblFacturado.Text <> "NO Facturada" Then
            datos.ShowMessage("Cotización ya está facturada.", DatosEmpresa.Nombre)
        ElseIf ModificarCotizacion() Then
            datos.ShowMessage("Cotización guardada correctamente.", DatosEmpresa.Nombre)
        Else
            datos.ShowErrorMessage("Error al guardar la cotización.", DatosEmpresa.Nombre)
        End If
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If txtidCotizacion.Text = "" Then
            datos.ShowErrorMessage("Debe seleccionar una cotización.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim vf As New frmImprimirCotizacionCristal(CInt(txtidCotizacion.Text), txtRutaPDF.Text)
        vf.StartPosition = FormStartPosition.CenterScreen
        vf.ShowDialog()
    End Sub

End Class
