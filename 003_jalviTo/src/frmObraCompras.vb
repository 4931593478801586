' Shows every active purchase line and every expense line recorded for one obra id in a single
' grid, with total, paid and balance figures underneath. On load, Buscar fills the visible grid,
' BuscarComprasOculto fills a hidden grid with paid amounts, and ActualizaTotal then sums both, so
' these three calls must run in that order. Double-clicking a row opens the print form for its
' purchase or expense header. Clicking the observations column edits that row's note and writes it
' back to the matching detail table.
Imports System.Text
Imports Telerik.WinControls
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmObraCompras
  ''' <summary>
  ''' Obra id passed to the constructor and kept as text. Each query converts it with CLng, so a
  ''' non-numeric value throws inside that query's Try and is reported through ShowErrorMessage.
  ''' </summary>
  Dim ld_idObra As String
  Public Sub New(ByVal vidObra As String)
    MyBase.New()
    Me.Shape = New Telerik.WinControls.RoundRectShape(12)
    ld_idObra = vidObra

    ' This call is required by the designer.
    InitializeComponent()

  End Sub

  Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
    Me.Close()
  End Sub

  ''' <summary>
  ''' Both grids must already be loaded. Paid comes from the hidden grid rather than the visible
  ''' Pagado column. The main query repeats a purchase's payments once per detail line, while the
  ''' hidden query returns one paid figure per purchase. Example: a purchase with two lines and one
  ''' payment of 100 shows Pagado 100 on both visible rows, but adds only 100 here.
  ''' </summary>
  Private Sub ActualizaTotal()
    Dim ldbTotal As Double = 0.0
    Dim ldbPagado As Double = 0.0

    For i = 0 To dgCompras.Rows.Count - 1
      ldbTotal += dgCompras.Rows(i).Cells("Total").Value
    Next

    For i = 0 To dgComprasOculto.Rows.Count - 1
      ldbPagado += dgComprasOculto.Rows(i).Cells("Pagado").Value
    Next

    txtTotal.Text = Format(ldbTotal, "c")
    txtPagado.Text = Format(ldbPagado, "c")
    txtSaldo.Text = Format(ldbTotal - ldbPagado, "c")
  End Sub
  Private Sub Buscar()
    Using lconMaster As New SqlConnection(StringConection)
      Try
        Dim ls_ssql As New StringBuilder
        ls_ssql.Append("Select C.idCompra as idPapa, idCompraDetalle as ID, 'Compra' as TIPO, TipoDocumento,  ")
        ls_ssql.Append("TP.Descripcion as Familia,  ")
        ls_ssql.Append("PR.Producto as Concepto, C.Folio, PP.NumeroDocumento as FolioPago,  ")
        ls_ssql.Append("P.Nombre as Proveedor,   ")
        ' Total is the line amount minus everything paid on the purchase, plus this row's payment.
        ' Example: ImporteCompra 1000 and fnComprasTotalPagado returning 300 from payments of 100
        ' and 200 gives rows with Total 800 and 900 and Saldo 700. With no payments, Total is 1000
        ' and Pagado is 0.
        ls_ssql.Append("C.Fecha,  CD.ImporteCompra- isnull(dbo.fnComprasTotalPagado(C.idCompra),0) + isnull(pp.cantidad,0) as Total,   ")
        ls_ssql.Append("isnull(pp.cantidad,0) as Pagado, CD.ImporteCompra- isnull(dbo.fnComprasTotalPagado(C.idCompra),0) as Saldo,  ")
        ls_ssql.Append("isnull(CD.ObservacionesComprasDetalle,'') as Observaciones   ")
        ls_ssql.Append("from ComprasDetalle CD  ")
        ls_ssql.Append("inner join Compras C on C.idCompra = CD.idCompra   ")
        ls_ssql.Append("inner join Proveedor P on C.idProveedor = P.idProveedor   ")
        ls_ssql.Append("inner join TipoDocumento TD On C.idTipoDocumento= TD.idTipoDocumento  ")
        ls_ssql.Append("inner join Productos PR On PR.idProducto= CD.idProducto  ")
        ls_ssql.Append("inner join TipoProducto TP On TP.idTipoProducto= PR.idTipoProducto   ")
        ls_ssql.Append("left outer join Pagos PP On C.idCompra = PP.idCompra  ")
        ls_ssql.Append("Where  C.Estatus ='A'   ")
        ls_ssql.Append("And C.idObra=   ")
        ls_ssql.Append(CLng(ld_idObra))
        ' The second SELECT's columns line up with the first by position, so an expense's Importe
        ' lands under Total. UNION also drops rows that are identical in every column.
        ls_ssql.Append(" UNION  ")
        ls_ssql.Append("select OG.idObraGasto as idPapa, OGD.idObraGastoDetalle as ID, 'Gasto' as TIPO, OG.TipoDocumento,  ")
        ls_ssql.Append("OGD.Familia, OGD.Descripcion as Concepto, OGD.NumeroDocumento as Folio, OG.Folio as FolioPago,")
        ls_ssql.Append("isnull(P.Nombre,'') as Proveedor,   ")
        ' Expense lines are treated as fully paid: Pagado equals the amount and Saldo is 0.
        ls_ssql.Append("OG.Fecha,OGD.Importe,OGD.Importe as Pagado, 0 as Saldo, ")
        ls_ssql.Append("OGD.Observaciones  ")
        ls_ssql.Append("from ObrasGasto OG  ")
        ls_ssql.Append("inner join ObrasGastoDetalle OGD On OG.idObraGasto=OGD.idObraGasto  ")
        ls_ssql.Append("left outer join Proveedor P on OGD.idProveedor = P.idProveedor   ")
        ls_ssql.Append("Where OG.idObra =  ")
        ls_ssql.Append(CLng(ld_idObra))
        ' This ORDER BY sorts the combined result of both SELECTs.
        ls_ssql.Append(" ORDER BY Fecha  ")
        dgCompras.DataSource = datos.LoadDataSet(ls_ssql.ToString, lconMaster)
        ' These column names must match the aliases in the query above, or the lookup fails and
        ' the Catch shows the error.
        dgCompras.Columns("ID").Visible = False
        dgCompras.Columns("IdPapa").Visible = False
        dgCompras.Columns("Proveedor").Width = 150
        dgCompras.Columns("Tipo").Width = 70
        dgCompras.Columns("Folio").Width = 70
        dgCompras.Columns("fecha").Width = 80
        dgCompras.Columns("Total").Width = 80
        dgCompras.Columns("Pagado").Width = 80
        dgCompras.Columns("Saldo").Width = 80
        dgCompras.Columns("TipoDocumento").HeaderText = "Docum"
        dgCompras.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        dgCompras.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgCompras.Columns("Pagado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgCompras.Columns("Saldo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        dgCompras.Columns("Total").DefaultCellStyle.Format = "c"
        dgCompras.Columns("Pagado").DefaultCellStyle.Format = "c"
        dgCompras.Columns("Saldo").DefaultCellStyle.Format = "c"
        dgCompras.Columns("Fecha").DefaultCellStyle.Format = "d"
        dgCompras.ClearSelection()


        ls_ssql = Nothing
      Catch ex As Exception
        datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
      End Try
    End Using
  End Sub
  Private Sub BuscarComprasOculto()
    Using lconMaster As New SqlConnection(StringConection)
      Try
        Dim ls_ssql As New StringBuilder
        ls_ssql.Append("Select   ")
        ls_ssql.Append("isnull(dbo.fnComprasTotalPagado(idCompra),0) as Pagado   ")
        ls_ssql.Append("from Compras  ")
        ls_ssql.Append("Where  Estatus ='A'   ")
        ls_ssql.Append("And idObra=   ")
        ls_ssql.Append(CLng(ld_idObra))
        ' UNION ALL keeps rows with equal amounts. Plain UNION would merge two purchases that
        ' happen to have the same paid total, and the sum would come out low.
        ls_ssql.Append(" UNION ALL  ")
        ls_ssql.Append("select  ")
        ls_ssql.Append("Importe as Pagado  ")
        ls_ssql.Append("from ObrasGastoDetalle  OGD ")
        ls_ssql.Append("inner join ObrasGasto OG On OG.idObraGasto=OGD.idObraGasto  ")
        ls_ssql.Append("Where OG.idObra =  ")
        ls_ssql.Append(CLng(ld_idObra))
        ' This grid is hidden and exists only to feed the Pagado sum in ActualizaTotal.
        dgComprasOculto.DataSource = datos.LoadDataSet(ls_ssql.ToString, lconMaster)
        dgComprasOculto.ClearSelection()
        ls_ssql = Nothing
      Catch ex As Exception
        datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
      End Try
    End Using

  End Sub

  Private Sub dgFacturas_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgCompras.CellContentDoubleClick
    If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
      Dim lintRow As Integer = e.RowIndex
      ' Any type other than "Compra" is handled as an expense.
      Dim ls_tipo As String = sender.Rows(lintRow).Cells("TIPO").Value
      Dim ID As Integer = 0
      Dim ID2 As Integer = 0
      If ls_tipo = "Compra" Then
        ' IdPapa holds the header id (idCompra or idObraGasto), not the detail id, so the whole
        ' document is printed.
        ID = sender.Rows(lintRow).Cells("IdPapa").Value
        Dim rep As New frmImprimirCompra(ID, "")
        rep.StartPosition = FormStartPosition.CenterScreen
        rep.ShowDialog()
        rep.Dispose()
        rep = Nothing
        GC.Collect()
      Else
        ID2 = sender.Rows(lintRow).Cells("IdPapa").Value

        Dim lfrm As New frmImprimirGasto(ID2)

        lfrm.StartPosition = FormStartPosition.CenterScreen
        lfrm.ShowDialog()
        lfrm.Dispose()
        lfrm = Nothing
        GC.Collect()

      End If

    End If
  End Sub

  Private Sub frmObraFacturas_Load(sender As Object, e As EventArgs) Handles Me.Load
    ' Order matters: ActualizaTotal reads both grids, so both must be filled first.
    Buscar()
    BuscarComprasOculto()
    ActualizaTotal()
  End Sub

  Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
    ExportToXML(dgCompras)
  End Sub

  Private Sub dgCompras_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgCompras.CellContentClick
    If dgCompras.Columns(e.ColumnIndex).Name = "clObserv" Then
      Dim ls_observa As String
      'Actualiza Observaciones
      If e.RowIndex >= 0 Then

        Dim lintRow As Integer = e.RowIndex
        ' ID is the detail-row id, idCompraDetalle or idObraGastoDetalle, and it selects which row
        ' the UPDATE touches.
        Dim ID As Integer = sender.Rows(lintRow).Cells("ID").Value
        Dim ls_tipo As String = sender.Rows(lintRow).Cells("TIPO").Value
        ls_observa = InputBox("Observaciones", "Observaciones", sender.Rows(lintRow).Cells("Observaciones").Value)
        ' InputBox returns an empty string when cancelled. Cancelling or submitting an empty note
        ' therefore leaves the stored observation unchanged, which also means a note can't be
        ' cleared here.
        If ReferenceEquals(ls_observa, String.Empty) Then Exit Sub
        If ls_observa = "" Then Exit Sub

        ' Longer text is cut to its first 499 characters before it is saved.
        If ls_observa.Length > 500 Then
          ls_observa = ls_observa.Substring(0, 499)
        End If


        ' The grid cell is updated before the database write, so the visible note changes even if
        ' the UPDATE fails.
        sender.Rows(lintRow).Cells("Observaciones").Value = ls_observa

        If ls_tipo = "Compra" Then
          ' Single quotes are doubled so the note can sit inside a SQL string literal. TIPO picks
          ' the table the same way as on double-click.
          EjecutarQuerySinResultados("Update ComprasDetalle set ObservacionesComprasDetalle= '" & ls_observa.Replace("'", "''") & "' Where idCompraDetalle=" & ID)
        Else
          EjecutarQuerySinResultados("Update ObrasGastoDetalle set Observaciones= '" & ls_observa.Replace("'", "''") & "' Where idObraGastoDetalle=" & ID)
        End If

      End If
    End If

  End Sub

  Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

  End Sub
End Class
