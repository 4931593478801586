' Shows a Crystal Reports report filled from the SPMovimientosProductoCliente stored procedure for
' one client and date range. The constructor stores the three filter values. Load sends them as
' parameters, fills table "tbl" and binds it to the report in the viewer. Closing detaches the
' report, then closes and disposes it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Data
Imports System.Data.SqlClient



Public Class frmImprimirReporteMovimientosProductosCliente

    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_idCliente As String

    ''' <summary>
    ''' Values stay strings and go to the procedure as VarChar unparsed, so their format must suit
    ''' the procedure.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idCliente As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_idCliente = idCliente

    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '*** Variables que hay que actualizar para cada formulario de reporte ***
        Dim LDs_SelectStmt As String
        ' Upper bound 2 gives three slots, one per parameter.
        Dim lParams(2) As SqlParameter
        Dim lds_DataSet As New DataSet
        Dim Rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim ls_ArregloTablas(0) As String

        Using conn As New SqlConnection(StringConection)

            lParams(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            lParams(0).Value = ld_FechaIni
            lParams(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            lParams(1).Value = ld_FechaFin

            lParams(2) = New SqlParameter("@idCliente", SqlDbType.VarChar, 10)
            lParams(2).Value = ld_idCliente

            ' This table name must match the one read back when binding the report.
            ls_ArregloTablas(0) = "tbl"

            ClassDatos.SqlHelper.FillDataset(conn, CommandType.StoredProcedure, "SPMovimientosProductoCliente", lds_DataSet, ls_ArregloTablas, lParams)
            '****** Obtener Reporte ******
            Rpt = New crMovimientosProductoCliente() 'Nombre del reporte a visualizar
            Rpt.SetDataSource(lds_DataSet.Tables("tbl"))
            crVentasPeriodo.ReportSource = Rpt
            crVentasPeriodo.Show()

        End Using

    End Sub

    Private Sub frmImprimirReporteMovimientosProductosCliente_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' TryCast gives Nothing if no report was set, such as when Load failed before binding.
        Dim lRpt As ReportDocument = TryCast(crVentasPeriodo.ReportSource, ReportDocument)
        ' Detaching first keeps the viewer from holding a disposed document.
        crVentasPeriodo.ReportSource = Nothing
        If lRpt IsNot Nothing Then
            lRpt.Close()
            lRpt.Dispose()
        End If
    End Sub

End Class
