Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' Accounts receivable: the company's documents of a period that still have a balance
''' (SPFacturasPorCobrarGeneral), optionally of one customer, sales agent or document type, with
''' the total balance. From a document the user records its collections (frmCobros) or the
''' collection log (frmCobranzaBitacora); Imprimir shows the same list in
''' frmImprimirReporteFacturasPorCobrar.
''' </summary>
Public Class frmReporteFacturasPorCobrar
    Private ld_idCliente As Integer
    Private fInicial, fFinal, ld_Comisionista, ld_TipoDocumento As String

    Public Sub New(ByVal idCliente As Integer)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ld_idCliente = idCliente
    End Sub

    Private Sub frmReporteFacturasPorCobrar_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillComisionista(cbComisionista)
        FillTipoDocumento(cbTipoDocumento)
        dtpFechaInicial.Value = DateSerial(Year(Now) - 1, Month(Now), 1)
        dtpFechaFinal.Value = Now
        btnBuscar.PerformClick()
    End Sub

    ''' <summary>A user who may not see every user's reports sees only his own documents.</summary>
    Private Function fnUsuarioReporte() As String
        Return If(DatosUsuario.ReportesTodosUsuarios = "1", "0", CStr(idUsuario))
    End Function

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Try
            fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
            fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
            ld_Comisionista = CStr(Val(cbComisionista.SelectedValue))
            ld_TipoDocumento = CStr(Val(cbTipoDocumento.SelectedValue))
            Dim ds As New DataSet
            Using cn As New SqlConnection(StringConection)
                SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPFacturasPorCobrarGeneral", ds, New String() {"tbl"}, New SqlParameter() {
                    New SqlParameter("@FechaInicial", fInicial), New SqlParameter("@FechaFinal", fFinal), New SqlParameter("@idEmpresa", Val(DatosEmpresa.idEmpresa)),
                    New SqlParameter("@idCliente", ld_idCliente), New SqlParameter("@idTipoDocumento", CInt(ld_TipoDocumento)), New SqlParameter("@idComisionista", CInt(ld_Comisionista)),
                    New SqlParameter("@idFacturasListar", ""), New SqlParameter("@idFormaPago", ""), New SqlParameter("@idMetodoPago", ""),
                    New SqlParameter("@idCondicionesPago", 0), New SqlParameter("@idUsuario", CInt(fnUsuarioReporte())), New SqlParameter("@Serie", ""), New SqlParameter("@Localidad", "")})
            End Using
            dgFacturas.DataSource = ds.Tables("tbl")
            For Each c As DataGridViewColumn In dgFacturas.Columns
                c.Visible = Array.IndexOf(New String() {"Fecha", "Nombre", "RFC", "TipoDocumento", "Serie", "Folio", "Total", "Cobrado", "Saldo", "Dias", "Vencimiento", "Vendedor"}, c.Name) >= 0
            Next
            For Each c As String In New String() {"Total", "Cobrado", "Saldo"}
                dgFacturas.Columns(c).DefaultCellStyle.Format = "c"
            Next
            Dim Saldo As Double = 0
            For Each r As DataRow In ds.Tables("tbl").Rows
                Saldo += CDbl(r("Saldo"))
            Next
            txtTotal.Text = Format(Saldo, "c")
            dgFacturas.ClearSelection()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Function fnFilaSeleccionada() As DataGridViewRow
        If dgFacturas.CurrentRow Is Nothing OrElse dgFacturas.SelectedRows.Count = 0 Then
            datos.ShowErrorMessage("Debe seleccionar una factura.", DatosEmpresa.Nombre)
            Return Nothing
        End If
        Return dgFacturas.CurrentRow
    End Function

    Private Sub btnCobros_Click(sender As Object, e As EventArgs) Handles btnCobros.Click
        Dim r As DataGridViewRow = fnFilaSeleccionada()
        If r Is Nothing Then Exit Sub
        Dim frm As New frmCobros(CStr(r.Cells("Nombre").Value), CStr(r.Cells("idFactura").Value), CStr(r.Cells("Total").Value), False)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnBitacora_Click(sender As Object, e As EventArgs) Handles btnBitacora.Click
        Dim r As DataGridViewRow = fnFilaSeleccionada()
        If r Is Nothing Then Exit Sub
        Dim frm As New frmCobranzaBitacora(CStr(r.Cells("idFactura").Value))
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim frm As New frmImprimirReporteFacturasPorCobrar(fInicial, fFinal, ld_idCliente, ld_Comisionista, ld_TipoDocumento, "", "", "", "0", fnUsuarioReporte(), "", "")
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
