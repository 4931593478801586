' Shows, in one grid, the stamping movements of both invoices and payroll receipts. On load the
' form triggers its search button, whose handler runs a UNION query over both movement tables,
' binds the result and sets column widths.
Imports System.Data.SqlClient
Imports System.Text
Imports Telerik.WinControls
Imports ClassDatos

Public Class frmMovimientosTimbres

    Public Sub New()

        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Using cnx As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sb As New StringBuilder
                ' Tables are joined through WHERE conditions, so a movement without a matching
                ' invoice or document type is left out.
                sb.Append("Select TD.TipoDocumento,F.Serie,")
                sb.Append("F.Folio,")
                sb.Append("MT.UUID,")
                sb.Append("MT.Estatus ")
                sb.Append("From MovimientosTimbres MT, Facturas F, TipoDocumento TD ")
                sb.Append("WHERE MT.idFactura = F.idfactura and F.idTipoDocumento=TD.idTipoDocumento ")
                sb.Append("UNION ")
                ' Payroll rows have no document type table, so a fixed label fills that column to
                ' keep both halves of the UNION aligned.
                sb.Append("Select 'Recibo de nómina' as TipoDocumento, F.Serie,")
                sb.Append("F.Folio,")
                sb.Append("MT.UUID,")
                sb.Append("MT.Estatus ")
                sb.Append("From MovimientosTimbresNomina MT, NOMINA_Movimientos F ")
                sb.Append("WHERE MT.idNominaMovimiento = F.idNominaMovimiento ")

                dgMovimientos.DataSource = datos.LoadDataSet(sb.ToString, cnx)
                ' Column names come from the first SELECT's aliases; a renamed alias breaks these
                ' lookups and lands in the Catch.
                dgMovimientos.Columns("TipoDocumento").Width = 200
                dgMovimientos.Columns("UUID").Width = 300
                dgMovimientos.Columns("Serie").Width = 50
                dgMovimientos.Columns("Folio").Width = 50
                dgMovimientos.ClearSelection()
                sb = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success or error, so the button never stays in the wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub frmMovimientosTimbres_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reuses the search handler so the grid is filled as soon as the form opens.
        btnBuscar.PerformClick()
    End Sub
End Class
