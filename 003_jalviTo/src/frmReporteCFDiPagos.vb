' Lists the payment-complement invoices that reference one given invoice, and lets the user open
' their PDF or e-mail them. The constructor stores the invoice id. Loading the form clicks the
' search button, and the search joins payment details, payment complements, invoices and customers
' into the grid. Clicks on the "clver" and "clMail" cells read hidden row values (XML path, id,
' e-mail) that the search put in the grid, so those column names must stay in the query.
Imports System.Text
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmReporteCFDiPagos
    Private Buscando As Boolean = False
    Private vidfactura As Integer

    ''' <summary>
    ''' The id is kept in a field so that the search, which runs on load, can filter by it. The
    ''' shape and border are set before InitializeComponent.
    ''' </summary>
    Sub New(ByVal idFactura As Integer)

        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        vidfactura = idFactura
        InitializeComponent()

    End Sub
    Private Sub frmAjusteExistencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the grid as soon as the form opens by reusing the search button's handler.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()

    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscando = True
        Using conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim SQL As New StringBuilder
                SQL.Append("select F.idFactura,F.Serie, F.Folio, F.Fecha, f.RutaXML, C.Nombre, C.email  ")
                SQL.Append("from FacturasComplementoPagosDetalle FCPD  ")
                SQL.Append("inner join FacturasComplementoPagos FCP On FCPD.idComplementoPago=FCP.idComplementoPago  ")
                SQL.Append("inner join Facturas F On FCP.idFactura=F.idFactura  ")
                SQL.Append("inner join Cliente C on C.idCliente=F.idCliente  ")
                SQL.Append("Where FCPD.idFacturaRelacionada =  ")
                ' Matches payment details whose related invoice is the one given to the
                ' constructor. Each row shows the invoice that carries the payment complement, not
                ' the related invoice.
                SQL.Append(vidfactura)


                dgCfdiPagos.DataSource = LoadDataSet(SQL.ToString, conn)
                ' These columns are hidden rather than removed because the cell-click handler
                ' reads their values from each row.
                dgCfdiPagos.Columns("email").Visible = False
                dgCfdiPagos.Columns("RutaXML").Visible = False
                dgCfdiPagos.Columns("idFactura").Visible = False
                dgCfdiPagos.Columns("Nombre").Width = 400
                dgCfdiPagos.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgCfdiPagos.Columns("Fecha").DefaultCellStyle.Format = "d"
                dgCfdiPagos.ClearSelection()

                SQL = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                Buscando = False
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub dgCfdiPagos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgCfdiPagos.CellContentClick
        ' Clicks on the header row give a negative row index, so they are ignored.
        If e.RowIndex < 0 Then Exit Sub
        If sender.Columns(e.ColumnIndex).Name = "clver" Then
            Dim rRutaXML As String = sender.Rows(e.RowIndex).Cells("RutaXML").Value
            ' The PDF is expected next to the XML with the same name. If it is missing, the
            ' invoice viewer opens instead and the user is told to print the invoice so the PDF
            ' gets produced.
            rRutaXML = IO.Path.ChangeExtension(rRutaXML, ".pdf")
            If IO.File.Exists(rRutaXML) Then
                System.Diagnostics.Process.Start(rRutaXML)
            Else
                Dim ridfactura As String = sender.Rows(e.RowIndex).Cells("idFactura").Value

                Dim Frmf As New frmVisualizarFactura(CInt(ridfactura))


                Frmf.StartPosition = FormStartPosition.CenterScreen
                Frmf.ShowDialog()
                Frmf.Dispose()
                Frmf = Nothing
                GC.Collect()
                ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If

        If sender.Columns(e.ColumnIndex).Name = "clMail" Then

            Dim rRutaXML As String = sender.Rows(e.RowIndex).Cells("RutaXML").Value
            Dim reMail As String = sender.Rows(e.RowIndex).Cells("eMail").Value
            Dim ridfactura As String = sender.Rows(e.RowIndex).Cells("idFactura").Value
            Dim Frmf As New frmEnviarMailCobranza(rRutaXML, reMail, ridfactura)


            Frmf.StartPosition = FormStartPosition.CenterScreen
            Frmf.ShowDialog()
            Frmf.Dispose()
            Frmf = Nothing
            GC.Collect()

        End If
    End Sub
End Class
