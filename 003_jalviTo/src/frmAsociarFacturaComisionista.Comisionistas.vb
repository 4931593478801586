Imports System.Data.SqlClient
Imports ClassDatos

Partial Public Class frmAsociarFacturaComisionista
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' The invoice to open may be given by document type, series and folio; the menu passes them
    ''' empty and the user looks the invoice up.
    ''' </summary>
    Public Sub New(ByVal TipoDoc As String, ByVal Serie As String, ByVal Folio As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        ld_TipoDoc = TipoDoc
        ld_Serie = Serie
        ld_Folio = Folio
        arrDatosComisionista = fnArregloVacio()
        arrDatosComisionista2 = fnArregloVacio()
        arrDatosComisionista3 = fnArregloVacio()
        arrDatosComisionista4 = fnArregloVacio()
        arrDatosComisionista5 = fnArregloVacio()
    End Sub

    Private Function fnArregloVacio() As String()
        Dim a(19) As String
        For i As Integer = 0 To 19
            a(i) = ""
        Next
        Return a
    End Function

    Private Sub frmAsociarFacturaComisionista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTipoDocumento(cbTipoDocumento)
        btnLimpiar.PerformClick()
        If ld_Folio <> "" Then
            cbTipoDocumento.SelectedValue = ld_TipoDoc
            txtSerie.Text = ld_Serie
            txtFolio.Text = ld_Folio
            btnBuscarFactura.PerformClick()
        End If
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

#Region "Comisionistas"

    ''' <summary>The controls of each agent slot (1 to 5), by slot number.</summary>
    Private Function fnSlot(ByVal n As Integer) As Object()
        Select Case n
            Case 1 : Return {dgComisionistas, txtCodigoComisionista, lblNombreComisionista, txtPorcentajeComision, txtMontoBase, txtImporteComision, txtComentarios, lblSaldo}
            Case 2 : Return {dgComisionistas2, txtCodigoComisionista2, lblNombreComisionista2, txtPorcentajeComision2, txtMontoBase2, txtImporteComision2, txtComentarios2, lblSaldo2}
            Case 3 : Return {dgComisionistas3, txtCodigoComisionista3, lblNombreComisionista3, txtPorcentajeComision3, txtMontoBase3, txtImporteComision3, txtComentarios3, lblSaldo3}
            Case 4 : Return {dgComisionistas4, txtCodigoComisionista4, lblNombreComisionista4, txtPorcentajeComision4, txtMontoBase4, txtImporteComision4, txtComentarios4, lblSaldo4}
            Case Else : Return {dgComisionistas5, txtCodigoComisionista5, lblNombreComisionista5, txtPorcentajeComision5, txtMontoBase5, txtImporteComision5, txtComentarios5, lblSaldo5}
        End Select
    End Function

    ''' <summary>Lists the company's agents whose code or name holds the slot's text.</summary>
    Private Sub BuscarComisionistasSlot(ByVal n As Integer)
        Dim s As Object() = fnSlot(n)
        Dim dg As DataGridView = s(0)
        Try
            Dim t As New DataTable
            Using cn As New SqlConnection(StringConection)
                Using da As New SqlDataAdapter("SELECT idComisionista, CodigoComisionista, Nombre, Telefonos, eMail, Porcentaje FROM Comisionista " &
                        "WHERE idEmpresa = @idEmpresa AND ISNULL(Estatus,'A') = 'A' AND (CodigoComisionista LIKE @Filtro OR Nombre LIKE @Filtro) ORDER BY Nombre", cn)
                    da.SelectCommand.Parameters.AddWithValue("@idEmpresa", Val(DatosEmpresa.idEmpresa))
                    da.SelectCommand.Parameters.AddWithValue("@Filtro", "%" & CType(s(1), TextBox).Text.Trim & "%")
                    da.Fill(t)
                End Using
            End Using
            dg.DataSource = t
            dg.Columns("idComisionista").Visible = False
            dg.Columns("Nombre").Width = 300
            dg.ClearSelection()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>The id of the agent with exactly that code, or "" when none or several have it.</summary>
    Private Function fnBuscarComisionistaSlot(ByVal CodigoCom As String) As String
        Dim id As String = ""
        Dim cont As Integer = 0
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SPBuscarCliente", cn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@CodigoCom", CodigoCom)
                cmd.Parameters.AddWithValue("@idEmp", Val(DatosEmpresa.idEmpresa))
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    While dr.Read
                        cont += 1
                        id = CStr(dr("idComisionista"))
                    End While
                End Using
            End Using
        End Using
        Return If(cont = 1, id, "")
    End Function

    ''' <summary>
    ''' The agent's data (0 id, 1 company, 2 code, 3 name, 4 phones, 5 mail, 6 percentage, 7 user);
    ''' a found agent shows its name and puts its percentage in the slot.
    ''' </summary>
    Private Function fnDatosComisionistaSlot(ByVal n As Integer, ByVal idCom As String) As String()
        Dim d() As String = fnArregloVacio()
        If Val(idCom) = 0 Then Return d
        Dim s As Object() = fnSlot(n)
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SPBuscarComisionistaXID", cn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@idCom", Val(idCom))
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        Dim campos() As String = {"idComisionista", "idEmpresa", "CodigoComisionista", "Nombre", "Telefonos", "eMail", "Porcentaje", "idUsuario"}
                        For i As Integer = 0 To campos.Length - 1
                            d(i) = CStr(dr(campos(i)))
                        Next
                        CType(s(2), Control).Text = d(3)
                        CType(s(3), TextBox).Text = d(6)
                    End If
                End Using
            End Using
        End Using
        Return d
    End Function

    Private Sub BuscarComisionistas()
        BuscarComisionistasSlot(1)
    End Sub
    Private Sub BuscarComisionistas2()
        BuscarComisionistasSlot(2)
    End Sub
    Private Sub BuscarComisionistas3()
        BuscarComisionistasSlot(3)
    End Sub
    Private Sub BuscarComisionistas4()
        BuscarComisionistasSlot(4)
    End Sub
    Private Sub BuscarComisionistas5()
        BuscarComisionistasSlot(5)
    End Sub

    Private Sub fnBuscarComisionista(ByVal Codigo As String)
        arrDatosComisionista(0) = fnBuscarComisionistaSlot(Codigo)
    End Sub
    Private Sub fnBuscarComisionista2(ByVal Codigo As String)
        arrDatosComisionista2(0) = fnBuscarComisionistaSlot(Codigo)
    End Sub
    Private Sub fnBuscarComisionista3(ByVal Codigo As String)
        arrDatosComisionista3(0) = fnBuscarComisionistaSlot(Codigo)
    End Sub
    Private Sub fnBuscarComisionista4(ByVal Codigo As String)
        arrDatosComisionista4(0) = fnBuscarComisionistaSlot(Codigo)
    End Sub
    Private Sub fnBuscarComisionista5(ByVal Codigo As String)
        arrDatosComisionista5(0) = fnBuscarComisionistaSlot(Codigo)
    End Sub

    Private Function fnDatosComisionista(ByVal idCom As String) As String()
        Return fnDatosComisionistaSlot(1, idCom)
    End Function
    Private Function fnDatosComisionista2(ByVal idCom As String) As String()
        Return fnDatosComisionistaSlot(2, idCom)
    End Function
    Private Function fnDatosComisionista3(ByVal idCom As String) As String()
        Return fnDatosComisionistaSlot(3, idCom)
    End Function
    Private Function fnDatosComisionista4(ByVal idCom As String) As String()
        Return fnDatosComisionistaSlot(4, idCom)
    End Function
    Private Function fnDatosComisionista5(ByVal idCom As String) As String()
        Return fnDatosComisionistaSlot(5, idCom)
    End Function

    ' The first slot, as the others: the pick list follows the typed code, Enter takes the agent
    ' with that code, and the list or the catalog picks one.
    Private Sub txtCodigoComisionista_Enter(sender As Object, e As EventArgs) Handles txtCodigoComisionista.Enter
        dgComisionistas2.Visible = False
        dgComisionistas.Visible = True
        BuscarComisionistas()
    End Sub

    Private Sub txtCodigoComisionista_TextChanged(sender As Object, e As EventArgs) Handles txtCodigoComisionista.TextChanged
        BuscarComisionistas()
    End Sub

    Private Sub txtCodigoComisionista_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodigoComisionista.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            fnBuscarComisionista(txtCodigoComisionista.Text)
            arrDatosComisionista = fnDatosComisionista(arrDatosComisionista(0))
            txtMontoBase.Focus()
        End If
    End Sub

    Private Sub btnBuscarComisionista_Click(sender As Object, e As EventArgs) Handles btnBuscarComisionista.Click
        Dim frm As New frmComisionista()
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.txtCodigoComisionista.Text = txtCodigoComisionista.Text
        frm.ShowDialog()
        txtCodigoComisionista.Text = frm.txtCodigoComisionista.Text
        arrDatosComisionista = fnDatosComisionista(frm.txtidComisionista.Text)
        dgComisionistas.Visible = False
        txtMontoBase.Focus()
    End Sub

    Private Sub dgComisionistas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgComisionistas.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        txtCodigoComisionista.Text = CStr(dgComisionistas.Rows(e.RowIndex).Cells("CodigoComisionista").Value)
        arrDatosComisionista = fnDatosComisionista(CStr(dgComisionistas.Rows(e.RowIndex).Cells("idComisionista").Value))
    End Sub

    Private Sub dgComisionistas_Enter(sender As Object, e As EventArgs) Handles dgComisionistas.Enter
        If dgComisionistas.RowCount > 0 Then
            dgComisionistas.Rows(0).Selected = True
            dgComisionistas.CurrentCell = dgComisionistas.Rows(0).Cells(1)
        End If
    End Sub

    ''' <summary>Enter keeps the highlighted agent instead of moving the grid to the next row.</summary>
    Private Sub dgComisionistas_KeyDown(sender As Object, e As KeyEventArgs) Handles dgComisionistas.KeyDown, dgComisionistas2.KeyDown, dgComisionistas3.KeyDown, dgComisionistas4.KeyDown, dgComisionistas5.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub dgComisionistas_KeyUp(sender As Object, e As KeyEventArgs) Handles dgComisionistas.KeyUp
        If e.KeyCode = Keys.Enter Then txtMontoBase.Focus()
    End Sub

    Private Sub dgComisionistas_Leave(sender As Object, e As EventArgs) Handles dgComisionistas.Leave
        If dgComisionistas.RowCount > 0 Then
            If dgComisionistas.CurrentRow IsNot Nothing Then
                txtCodigoComisionista.Text = CStr(dgComisionistas.CurrentRow.Cells("CodigoComisionista").Value)
                arrDatosComisionista = fnDatosComisionista(CStr(dgComisionistas.CurrentRow.Cells("idComisionista").Value))
            End If
        Else
            arrDatosComisionista = fnArregloVacio()
            lblNombreComisionista.Text = ""
            txtPorcentajeComision.Text = "0"
            MessageBox.Show("Comisionista no existe.", DatosEmpresa.Nombre)
        End If
        dgComisionistas.Visible = False
    End Sub

    ''' <summary>
    ''' Base times percentage gives the first agent's commission, and what remains of the base is
    ''' the base of the second agent.
    ''' </summary>
    Private Sub txtMontoBase_TextChanged(sender As Object, e As EventArgs) Handles txtMontoBase.TextChanged, txtPorcentajeComision.TextChanged
        If IsNumeric(txtPorcentajeComision.Text) And txtMontoBase.Text <> "0" And IsNumeric(txtMontoBase.Text) Then
            txtImporteComision.Text = Format(CDbl(txtMontoBase.Text) * (CDbl(txtPorcentajeComision.Text) / 100), "c")
            txtMontoBase2.Text = Math.Round(CDbl(txtMontoBase.Text) - CDbl(txtImporteComision.Text), 2)
        Else
            txtImporteComision.Text = "0"
        End If
    End Sub

    Private Sub txtMontoBase_Enter(sender As Object, e As EventArgs) Handles txtMontoBase.Enter, txtMontoBase3.Enter, txtMontoBase4.Enter, txtMontoBase5.Enter
        dgComisionistas.Visible = False
        dgComisionistas3.Visible = False
        dgComisionistas4.Visible = False
        dgComisionistas5.Visible = False
    End Sub

    Private Sub Importes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtMontoBase.KeyPress, txtMontoBase2.KeyPress, txtMontoBase3.KeyPress, txtMontoBase4.KeyPress, txtMontoBase5.KeyPress,
            txtPorcentajeComision.KeyPress, txtPorcentajeComision2.KeyPress, txtPorcentajeComision3.KeyPress, txtPorcentajeComision4.KeyPress, txtPorcentajeComision5.KeyPress,
            txtImporteComision.KeyPress, txtImporteComision2.KeyPress, txtImporteComision3.KeyPress, txtImporteComision4.KeyPress, txtImporteComision5.KeyPress
        NumConFrac(CType(sender, TextBox), e)
    End Sub

#End Region

#Region "Factura"

    Private Sub txtFolio_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFolio.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnBuscarFactura.PerformClick()
    End Sub

    ''' <summary>
    ''' Finds the company's invoice of the document type, series and folio, shows its customer,
    ''' lines and totals, and the commissions already recorded on it (one row per agent slot, by
    ''' Nivel); an invoice without them starts with its subtotal as the first base.
    ''' </summary>
    Private Sub btnBuscarFactura_Click(sender As Object, e As EventArgs) Handles btnBuscarFactura.Click, btnBuscar.Click
        Dim t As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT F.idFactura, F.Estatus, ISNULL(F.RutaXML,'') AS RutaXML, ISNULL(C.Nombre,'') AS Cliente, ISNULL(F.SubTotalConDescuento, F.SubTotalAntesDescuento) AS SubTotal, " &
                    "ISNULL(F.ImporteIVA,0) AS ImporteIVA, ISNULL(F.Total,0) AS Total, ISNULL(F.TotalLetras,'') AS TotalLetras FROM Facturas F LEFT JOIN Cliente C ON C.idCliente = F.idCliente " &
                    "WHERE F.idEmpresa = @idEmpresa AND F.idTipoDocumento = @idTipoDocumento AND ISNULL(F.Serie,'') = @Serie AND F.Folio = @Folio", cn)
                da.SelectCommand.Parameters.AddWithValue("@idEmpresa", Val(DatosEmpresa.idEmpresa))
                da.SelectCommand.Parameters.AddWithValue("@idTipoDocumento", Val(cbTipoDocumento.SelectedValue))
                da.SelectCommand.Parameters.AddWithValue("@Serie", txtSerie.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("@Folio", Val(txtFolio.Text))
                da.Fill(t)
            End Using
        End Using
        If t.Rows.Count = 0 Then
            datos.ShowErrorMessage("Factura no existe.", DatosEmpresa.Nombre)
            txtFolio.Focus()
            Exit Sub
        End If
        Dim r As DataRow = t.Rows(0)
        txtidFactura.Text = CStr(r("idFactura"))
        txtStatus.Text = If(CStr(If(IsDBNull(r("Estatus")), "A", r("Estatus"))) = "C", "CANCELADA", "ACTIVA")
        txtRutaXML.Text = CStr(r("RutaXML"))
        txtCliente.Text = CStr(r("Cliente"))
        txtSubTotalConDesc.Text = Format(CDbl(r("SubTotal")), "c")
        txtTotalIVA.Text = Format(CDbl(r("ImporteIVA")), "c")
        txtTotal.Text = Format(CDbl(r("Total")), "c")
        lblCantidadLetras.Text = CStr(r("TotalLetras"))
        dgDetalle.Rows.Clear()
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT FD.idProducto, ISNULL(P.Producto,'') AS Producto, FD.Cantidad, FD.PrecioInicial, FD.PrecioFinal, FD.PorcentajeDescuento, FD.DescuentoDetalle, FD.IEPS, " &
                    "FD.SubTotalSinDescuentoDetalle, FD.SubTotalConDescuentoDetalle, FD.ImporteIVA, FD.TotalDetalle, ISNULL(UM.UnidadMedida,'') AS UnidadMedida, FD.RetIVA, FD.ISR, FD.IMCD, FD.ISSH, FD.Observaciones " &
                    "FROM FacturasDetalle FD LEFT JOIN Productos P ON P.idProducto = FD.idProducto LEFT JOIN UnidadMedida UM ON UM.idUnidadMedida = P.idUnidadMedida WHERE FD.idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@idFactura", CInt(txtidFactura.Text))
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    While dr.Read
                        dgDetalle.Rows.Add(dr("idProducto"), dr("Producto"), dr("Cantidad"), dr("PrecioInicial"), dr("PrecioFinal"), dr("PorcentajeDescuento"), dr("DescuentoDetalle"), dr("IEPS"),
                                           dr("SubTotalSinDescuentoDetalle"), dr("SubTotalConDescuentoDetalle"), dr("ImporteIVA"), dr("TotalDetalle"), dr("UnidadMedida"), dr("RetIVA"), dr("ISR"), dr("IMCD"), dr("ISSH"), dr("Observaciones"))
                    End While
                End Using
            End Using
        End Using
        CargarComisiones(CDbl(r("SubTotal")))
    End Sub

    Private Sub CargarComisiones(ByVal SubTotal As Double)
        Dim t As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT FC.idFacturaComisionista, FC.idComisionista, ISNULL(FC.Nivel,'1') AS Nivel, FC.MontoBase, FC.PorcentajeComision, FC.ImporteComision, ISNULL(FC.Comentarios,'') AS Comentarios, " &
                    "ISNULL(CM.CodigoComisionista,'') AS CodigoComisionista, dbo.fnComisionesTotalPagado(FC.idFacturaComisionista) AS Pagado FROM FacturaComisionista FC " &
                    "LEFT JOIN Comisionista CM ON CM.idComisionista = FC.idComisionista WHERE FC.idfactura = @idFactura ORDER BY FC.Nivel", cn)
                da.SelectCommand.Parameters.AddWithValue("@idFactura", CInt(txtidFactura.Text))
                da.Fill(t)
            End Using
        End Using
        txtidFacturaComisionista.Text = ""
        lblAccion.Text = If(t.Rows.Count = 0, "Nueva comisión", "Comisión registrada")
        txtMontoBase.Text = Math.Round(SubTotal, 2)
        For Each r As DataRow In t.Rows
            Dim n As Integer = CInt(Val(r("Nivel")))
            If n < 1 OrElse n > 5 Then Continue For
            Dim s As Object() = fnSlot(n)
            If n = 1 Then txtidFacturaComisionista.Text = CStr(r("idFacturaComisionista"))
            CType(s(1), TextBox).Text = CStr(r("CodigoComisionista"))
            CType(s(0), DataGridView).Visible = False
            Dim d() As String = fnDatosComisionistaSlot(n, CStr(r("idComisionista")))
            Select Case n
                Case 1 : arrDatosComisionista = d
                Case 2 : arrDatosComisionista2 = d
                Case 3 : arrDatosComisionista3 = d
                Case 4 : arrDatosComisionista4 = d
                Case 5 : arrDatosComisionista5 = d
            End Select
            CType(s(4), TextBox).Text = Math.Round(CDbl(r("MontoBase")), 2)
            CType(s(3), TextBox).Text = CDbl(r("PorcentajeComision"))
            CType(s(6), Control).Text = CStr(r("Comentarios"))
            CType(s(7), Label).Text = Format(CDbl(r("Pagado")), "c")
        Next
        btnPagos.Enabled = txtidFacturaComisionista.Text <> ""
        btnImprimir.Enabled = txtidFacturaComisionista.Text <> ""
        btnEliminar.Enabled = txtidFacturaComisionista.Text <> ""
    End Sub

#End Region

    ''' <summary>
    ''' Saves the commission of each agent slot that has an agent: one FacturaComisionista row per
    ''' slot (Nivel 1 to 5), replacing what the invoice had. The first agent is required, and the
    ''' commissions may not add up to more than the invoice's subtotal.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If txtidFactura.Text = "" Then
            datos.ShowErrorMessage("Seleccione la factura.", DatosEmpresa.Nombre)
            txtFolio.Focus()
            Exit Sub
        End If
        If arrDatosComisionista(0) = "" Then
            datos.ShowErrorMessage("Seleccione el comisionista.", DatosEmpresa.Nombre)
            txtCodigoComisionista.Focus()
            Exit Sub
        End If
        Dim datosSlot As String()() = {arrDatosComisionista, arrDatosComisionista2, arrDatosComisionista3, arrDatosComisionista4, arrDatosComisionista5}
        Dim Suma As Double = 0
        For n As Integer = 1 To 5
            If datosSlot(n - 1)(0) <> "" Then Suma += Val(CType(fnSlot(n)(5), TextBox).Text.Replace("$", "").Replace(",", ""))
        Next
        If Math.Round(Suma, 2) > Math.Round(CDbl(txtSubTotalConDesc.Text.Replace("$", "").Replace(",", "")), 2) Then
            datos.ShowErrorMessage("Las comisiones no pueden ser mayores al subtotal de la factura.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction
                Using cmd As New SqlCommand("DELETE FROM FacturaComisionista WHERE idfactura = @idFactura", cn, tr)
                    cmd.Parameters.AddWithValue("@idFactura", CInt(txtidFactura.Text))
                    cmd.ExecuteNonQuery()
                End Using
                For n As Integer = 1 To 5
                    If datosSlot(n - 1)(0) = "" Then Continue For
                    Dim s As Object() = fnSlot(n)
                    Using cmd As New SqlCommand("INSERT INTO FacturaComisionista (idfactura, idComisionista, MontoOriginal, MontoBase, PorcentajeComision, ImporteComision, Comentarios, idUsuario, Fecha, Estatus, Nivel) " &
                            "VALUES (@idFactura, @idComisionista, @MontoOriginal, @MontoBase, @PorcentajeComision, @ImporteComision, @Comentarios, @idUsuario, GETDATE(), 'A', @Nivel)", cn, tr)
                        cmd.Parameters.AddWithValue("@idFactura", CInt(txtidFactura.Text))
                        cmd.Parameters.AddWithValue("@idComisionista", CInt(datosSlot(n - 1)(0)))
                        cmd.Parameters.AddWithValue("@MontoOriginal", CDbl(txtSubTotalConDesc.Text.Replace("$", "").Replace(",", "")))
                        cmd.Parameters.AddWithValue("@MontoBase", Val(CType(s(4), TextBox).Text.Replace("$", "").Replace(",", "")))
                        cmd.Parameters.AddWithValue("@PorcentajeComision", Val(CType(s(3), TextBox).Text))
                        cmd.Parameters.AddWithValue("@ImporteComision", Val(CType(s(5), TextBox).Text.Replace("$", "").Replace(",", "")))
                        cmd.Parameters.AddWithValue("@Comentarios", CType(s(6), Control).Text)
                        cmd.Parameters.AddWithValue("@idUsuario", idUsuario)
                        cmd.Parameters.AddWithValue("@Nivel", CStr(n))
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                tr.Commit()
            End Using
        End Using
        datos.ShowMessage("Comisión guardada correctamente.", DatosEmpresa.Nombre)
        CargarComisiones(CDbl(txtSubTotalConDesc.Text.Replace("$", "").Replace(",", "")))
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        For n As Integer = 1 To 5
            Dim s As Object() = fnSlot(n)
            CType(s(0), DataGridView).Visible = False
            CType(s(1), TextBox).Text = ""
            CType(s(2), Control).Text = ""
            CType(s(3), TextBox).Text = "0"
            CType(s(4), TextBox).Text = "0"
            CType(s(5), TextBox).Text = "0"
            CType(s(6), Control).Text = ""
            CType(s(7), Label).Text = Format(0, "c")
        Next
        arrDatosComisionista = fnArregloVacio()
        arrDatosComisionista2 = fnArregloVacio()
        arrDatosComisionista3 = fnArregloVacio()
        arrDatosComisionista4 = fnArregloVacio()
        arrDatosComisionista5 = fnArregloVacio()
        txtidFactura.Text = ""
        txtidFacturaComisionista.Text = ""
        txtSerie.Text = ""
        txtFolio.Text = ""
        txtCliente.Text = ""
        txtStatus.Text = ""
        txtRutaXML.Text = ""
        txtSubTotalConDesc.Text = Format(0, "c")
        txtTotalIVA.Text = Format(0, "c")
        txtTotal.Text = Format(0, "c")
        lblCantidadLetras.Text = ""
        lblAccion.Text = ""
        dgDetalle.Rows.Clear()
        btnPagos.Enabled = False
        btnImprimir.Enabled = False
        btnEliminar.Enabled = False
        cbTipoDocumento.Focus()
    End Sub

End Class
