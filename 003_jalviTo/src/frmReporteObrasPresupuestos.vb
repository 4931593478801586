' Shows a sales-by-product report for a chosen date range in a rounded, gray-bordered form. On
' load, the range defaults to the first of the current month through now. Search formats both
' dates with FechaISO, builds an EXEC of SPVentasProductosConExistencia with them and the fixed
' family value, binds the result to the grid, hides the FechaInicial and FechaFinal columns and
' shows Total as currency. Export passes the grid to ExportToXML, so it exports whatever the last
' search loaded.
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

Public Class frmReporteObrasPresupuestos
    Inherits ShapedForm

    Dim fInicial As String
    Dim fFinal As String
    ' The form has no family filter: 0 asks the procedure for every family.
    Dim fidTipoProducto As String = "0"

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub frmReporteVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For example, on any day in March the start becomes March 1 of the same year, with no
        ' time part.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        FechaServidor = fnFechaServidor()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The Using block disposes the connection when the search ends, whether it succeeds or
        ' fails.
        Using da As New SqlClient.SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                ' ToShortDateString drops the time, so only the calendar day reaches FechaISO.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString())
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString())
                Dim cadena As New StringBuilder
                cadena.Append("EXEC SPVentasProductosConExistencia ")
                cadena.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                cadena.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                cadena.Append(",@idTipoProducto = ")
                cadena.Append(fidTipoProducto)
                ' The new result replaces the previous grid source. The next lines expect columns
                ' named FechaInicial, FechaFinal, Total and Familia; if one is missing, those
                ' lines fail and the catch shows the message.
                Me.dgPresupuestos.DataSource = datos.LoadDataSet(cadena.ToString(), da)
                Me.dgPresupuestos.Columns("FechaInicial").Visible = False
                Me.dgPresupuestos.Columns("FechaFinal").Visible = False
                Me.dgPresupuestos.Columns("Total").DefaultCellStyle.Format = "c"
                Me.dgPresupuestos.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgPresupuestos.Columns("Familia").Width = 120
                Me.dgPresupuestos.ClearSelection()
                cadena = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success or failure, so the button never keeps the wait cursor.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ExportToXML(Me.dgPresupuestos)
    End Sub
End Class
