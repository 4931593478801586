' Lists the invoice detail lines that match one commissionist, month, year and product type, and
' lets the user open each invoice. The constructor stores these filters as strings. Load clicks
' the search button, which builds the SQL text from the filters and binds the result to the grid.
' Clicking a row opens the invoice's PDF if it exists, or else shows the invoice viewer.
Imports System.IO
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Text

Public Class frmComisionistaFacturas
#Region "Decalaraciones"
    ''' <summary>
    ''' These are set only by the constructor and turned into numbers with CLng while the query is
    ''' built. A value that is not numeric, such as an empty string, throws an exception. The search
    ''' handler catches it and shows it as an error message.
    ''' </summary>
    Dim ld_mes, ld_anno As String

    Dim ld_idComisionista As String
    Dim ld_nombreFamilia As String
    Dim ld_idFamilia As String

#End Region
    ''' <summary>
    ''' The window shape and border are set before InitializeComponent. After that call the filter
    ''' values are copied into the fields that btnBuscar_Click reads.
    ''' </summary>
    Public Sub New(ByVal idComisionista As String, ByVal Mes As String, ByVal Anno As String, ByVal NombreFamilia As String, idFamilia As String)

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.ld_mes = Mes
        Me.ld_anno = Anno

        Me.ld_idComisionista = idComisionista
        Me.ld_nombreFamilia = NombreFamilia
        Me.ld_idFamilia = idFamilia

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The search runs as soon as the form opens, using the values the constructor stored.
        btnBuscar.PerformClick()
    End Sub


    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click

        Using CN As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim cs As New StringBuilder()

                cs.Append("select F.idFactura, TD.TipoDocumento, Cl.Nombre as Cliente,  ")
                cs.Append("F.Fecha,F.Serie, F.Folio, P.Producto, FD.SubTotalSinDescuentoDetalle as SubT,   ")
                cs.Append("FD.DescuentoDetalle as Descuento, FD.SubTotalConDescuentoDetalle as SubTotal, ")
                cs.Append("FD.ImporteIVA as IVA, FD.TotalDetalle as Total, F.RutaXML   ")
                cs.Append("from Facturas F with (NOLOCK)  ")
                cs.Append("inner join FacturasDetalle FD with (NOLOCK) on F.idFactura = FD.idFactura   ")
                cs.Append("inner join Productos P with (NOLOCK) on P.idProducto = FD.idProducto   ")
                cs.Append("inner join Cliente CL with (NOLOCK) on CL.idCliente = F.idCliente   ")
                cs.Append("Inner join TipoDocumento TD with (NOLOCK) on F.idTipoDocumento = TD.idTipoDocumento  ")
                ' This is a left join and nothing in the WHERE clause uses C, so it never removes
                ' rows. The commissionist filter uses F.idVendedor.
                cs.Append("left outer join Comisionista C with (NOLOCK) on C.idComisionista = F.idVendedor   ")
                ' CLng turns text such as "03" into 3 before it goes into the SQL text.
                cs.Append("where month(F.Fecha) =").Append(CLng(Me.ld_mes))
                cs.Append(" and year(F.Fecha) = ").Append(CLng(ld_anno))
                cs.Append(" and P.idTipoProducto=  ").Append(CLng(ld_idFamilia))
                cs.Append(" and F.Estatus='A'   ")
                cs.Append("and FD.PrecioInicial <> 0   ")
                ' Keeps an invoice only when F.Total minus the value of dbo.fnFacturaTotalCobrado
                ' is exactly zero. A remaining difference of 0.01 leaves the invoice out.
                cs.Append("and F.Total -  dbo.fnFacturaTotalCobrado(F.idFactura) =0 ")
                ' isnull turns a null vendor into 0. An idComisionista of "0" therefore lists
                ' invoices that have no vendor.
                cs.Append("and isnull(F.idVendedor,0) = ").Append(CLng(ld_idComisionista))

                dgFacturas.DataSource = ClassDatos.datos.LoadDataSet(cs.ToString(), CN)

                ' idFactura and RutaXML are hidden but stay in the bound data. The cell-click
                ' handler reads both by name.
                dgFacturas.Columns("idFactura").Visible = 0

                dgFacturas.Columns("RutaXML").Visible = 0
                ' The "c" format shows the amounts as currency in the current culture.
                dgFacturas.Columns("SubT").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Descuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("IVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("SubTotal").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("SubT").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Descuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("IVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


                dgFacturas.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("Serie").Width = 50
                dgFacturas.Columns("Descuento").Width = 65
                dgFacturas.Columns("IVA").Width = 65
                dgFacturas.Columns("TipoDocumento").Width = 100
                dgFacturas.Columns("Cliente").Width = 300
                dgFacturas.Columns("Producto").Width = 300

                dgFacturas.ClearSelection()

                cs = Nothing

            Catch ex As Exception
                ' Conversion, SQL and missing-column errors all end here. If the failure happens
                ' before the binding, the grid keeps its earlier contents.
                ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block resets the cursor whether or not the search failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub dgFacturas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        ' Only clicks in the column at index 0 do anything. Header clicks already returned above.
        If e.ColumnIndex = 0 Then
            Dim rowIndex As Integer = e.RowIndex
            ' sender is read late-bound as the grid, and the cell value is taken as the XML path.
            Dim rutacfdi As String = sender.Rows(rowIndex).Cells("RutaXML").Value
            ' The PDF is expected next to the XML, under the same name with the extension
            ' changed to "pdf".
            rutacfdi = Path.ChangeExtension(rutacfdi, ".pdf")
            If File.Exists(rutacfdi) Then
                ' Opens the PDF with the application that the system associates with that
                ' extension.
                System.Diagnostics.Process.Start(rutacfdi)
            Else
                ' When there is no PDF, the invoice is shown modally by its id. The reminder to
                ' print it appears only after the viewer closes.
                Dim idfactura As String = sender.Rows(rowIndex).Cells("idFactura").Value
                Dim frm As New frmVisualizarFactura(CInt(idfactura))
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()
                frm.Dispose()
                frm = Nothing
                GC.Collect()
                ClassDatos.datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub
End Class
