' A window that runs six reports for dates picked by the user and shows them in the
' crVehicularReportes viewer. Each link handler calls one report method, which converts the picker
' dates with FechaISO and runs a stored procedure through SqlHelper.FillDataset with those dates
' and DatosEmpresa.idEmpresa. The one returned table, named "tbl", is bound to a Crystal report
' object that becomes the viewer's source. LiberarReporte closes and disposes the report the
' viewer held before each new one is assigned, and again when the form closes, so only the
' displayed report stays open. The fields fInicial and fFinal are rewritten by every report call.
Imports ClassDatos

Public Class frmVehicularReportes
    ''' <summary>
    ''' The shape, border color and border width are set on the base form before InitializeComponent
    ''' builds the designer controls.
    ''' </summary>
    Public Sub New()
        'SE ASIGNA UNA FORMA ALA VENTANA
        MyBase.New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' These hold the FechaISO strings for the current request. Each report method sets them before
    ''' it builds its parameters, so no value carries over between reports. Consolidado sets only
    ''' fFinal.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()

    End Sub

    Private Sub frmVehicularReportes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The default range runs from the first day of the current month to today. On the 17th of
        ' a month, the start is the 1st of that month at midnight and the end is the current
        ' moment. ToShortDateString later drops the time, so only the day is sent.
        Me.dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        Me.dtpFechaFinal.Value = Now

    End Sub

#Region "REPORTES"

    Private Sub lblReporteCartaMensual_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblReporteCartaMensual.LinkClicked
        ReporteCartaMensual()

    End Sub

    Private Sub ReporteCartaMensual()
        ' ToShortDateString formats the date with the current culture before FechaISO converts it.
        ' The result goes to the procedure as a VarChar(20) text parameter, not as a SQL date.
        fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
        fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

        ' The DataSet is filled in memory, so the report still renders after End Using disposes
        ' the connection.
        Using conection As SqlClient.SqlConnection = New SqlClient.SqlConnection(StringConection)
            Dim param As SqlClient.SqlParameter()
            Dim ds As DataSet
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim Tablas(0) As String

            param = New SqlClient.SqlParameter(3) {}

            ds = New DataSet
            param(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            param(0).Value = fInicial
            param(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            param(1).Value = fFinal
            param(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            ' The company id comes from the shared DatosEmpresa, so each report is limited to the
            ' company currently loaded.
            param(2).Value = DatosEmpresa.idEmpresa
            ' FillDataset creates the table under this name, and SetDataSource reads it back with
            ' ds.Tables("tbl"). The two names must stay the same.
            Tablas(0) = "tbl"
            ' The query runs before LiberarReporte. If it throws, the exception leaves the method
            ' and the viewer keeps showing the previous report.
            SqlHelper.FillDataset(conection, CommandType.StoredProcedure, "SPVehicularCartaReporteMensual", ds, Tablas, param)
            ' The old document is closed and disposed before the new one takes its place in the
            ' viewer.
            LiberarReporte()
            reporte = New crVehicularCartaReporteMensual
            reporte.SetDataSource(ds.Tables("tbl"))
            crVehicularReportes.ReportSource = reporte
            Me.crVehicularReportes.Show()
            ' This clears only the local variable. The viewer still holds the document through
            ' ReportSource, which is how LiberarReporte finds it later.
            reporte = Nothing

        End Using

    End Sub

    Private Sub lnkDetalleHologramas_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDetalleHologramas.LinkClicked
        DetalleHologramas()
    End Sub

    ''' <summary>
    ''' Follows the same steps as ReporteCartaMensual with the hologram-detail procedure and report
    ''' class. Both dates and the company id are sent.
    ''' </summary>
    Private Sub DetalleHologramas()
        fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
        fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

        Using conection As SqlClient.SqlConnection = New SqlClient.SqlConnection(StringConection)
            Dim param As SqlClient.SqlParameter()
            Dim ds As DataSet
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim Tablas(0) As String

            param = New SqlClient.SqlParameter(3) {}

            ds = New DataSet
            param(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            param(0).Value = fInicial
            param(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            param(1).Value = fFinal
            param(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            param(2).Value = DatosEmpresa.idEmpresa
            Tablas(0) = "tbl"
            SqlHelper.FillDataset(conection, CommandType.StoredProcedure, "SPVehicularHologramas", ds, Tablas, param)
            LiberarReporte()
            reporte = New crVehicularHologramas
            reporte.SetDataSource(ds.Tables("tbl"))
            crVehicularReportes.ReportSource = reporte
            Me.crVehicularReportes.Show()
            reporte = Nothing

        End Using
    End Sub

    Private Sub lblHologramasDanados_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHologramasDanados.LinkClicked
        HologramasDanados()

    End Sub

    ''' <summary>
    ''' Follows the same steps for damaged holograms with SPVehicularHologramasDanados and
    ''' crVehicularHologramasDanados.
    ''' </summary>
    Private Sub HologramasDanados()
        fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
        fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

        Using conection As SqlClient.SqlConnection = New SqlClient.SqlConnection(StringConection)
            Dim param As SqlClient.SqlParameter()
            Dim ds As DataSet
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim Tablas(0) As String

            param = New SqlClient.SqlParameter(3) {}

            ds = New DataSet
            param(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            param(0).Value = fInicial
            param(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            param(1).Value = fFinal
            param(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            param(2).Value = DatosEmpresa.idEmpresa
            Tablas(0) = "tbl"
            SqlHelper.FillDataset(conection, CommandType.StoredProcedure, "SPVehicularHologramasDanados", ds, Tablas, param)
            LiberarReporte()
            reporte = New crVehicularHologramasDanados
            reporte.SetDataSource(ds.Tables("tbl"))
            crVehicularReportes.ReportSource = reporte
            Me.crVehicularReportes.Show()
            reporte = Nothing

        End Using
    End Sub

    Private Sub lnkCorteCaja_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCorteCaja.LinkClicked
        CorteCaja()
    End Sub

    ''' <summary>
    ''' Follows the same steps for the cash cut-off with SPVehicularCorteCaja. The report covers the
    ''' full date range the user picked.
    ''' </summary>
    Private Sub CorteCaja()
        fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
        fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

        Using conection As SqlClient.SqlConnection = New SqlClient.SqlConnection(StringConection)
            Dim param As SqlClient.SqlParameter()
            Dim ds As DataSet
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim Tablas(0) As String

            param = New SqlClient.SqlParameter(3) {}

            ds = New DataSet
            param(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            param(0).Value = fInicial
            param(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            param(1).Value = fFinal
            param(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            param(2).Value = DatosEmpresa.idEmpresa
            Tablas(0) = "tbl"
            SqlHelper.FillDataset(conection, CommandType.StoredProcedure, "SPVehicularCorteCaja", ds, Tablas, param)
            LiberarReporte()
            reporte = New crVehicularCorteCaja
            reporte.SetDataSource(ds.Tables("tbl"))
            crVehicularReportes.ReportSource = reporte
            Me.crVehicularReportes.Show()
            reporte = Nothing

        End Using
    End Sub

    Private Sub lnkResumen_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkResumen.LinkClicked
        ResumenHologramas()
    End Sub

    ''' <summary>
    ''' Follows the same steps for the hologram summary with SPVehicularResumenHologramas and its
    ''' report class.
    ''' </summary>
    Private Sub ResumenHologramas()
        fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
        fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

        Using conection As SqlClient.SqlConnection = New SqlClient.SqlConnection(StringConection)
            Dim param As SqlClient.SqlParameter()
            Dim ds As DataSet
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim Tablas(0) As String

            param = New SqlClient.SqlParameter(3) {}

            ds = New DataSet
            param(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            param(0).Value = fInicial
            param(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            param(1).Value = fFinal
            param(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            param(2).Value = DatosEmpresa.idEmpresa
            Tablas(0) = "tbl"
            SqlHelper.FillDataset(conection, CommandType.StoredProcedure, "SPVehicularResumenHologramas", ds, Tablas, param)
            LiberarReporte()
            reporte = New crVehicularResumenHologramas
            reporte.SetDataSource(ds.Tables("tbl"))
            crVehicularReportes.ReportSource = reporte
            Me.crVehicularReportes.Show()
            reporte = Nothing

        End Using
    End Sub

    Private Sub lnkConsolidado_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkConsolidado.LinkClicked
        Consolidado()
    End Sub
    Private Sub Consolidado()
        fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)

        Using conection As SqlClient.SqlConnection = New SqlClient.SqlConnection(StringConection)
            Dim param As SqlClient.SqlParameter()
            Dim ds As DataSet
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim Tablas(0) As String

            ' The array's upper bound is 2, one less than the other reports, because this
            ' procedure takes two parameters.
            param = New SqlClient.SqlParameter(2) {}

            ds = New DataSet
            param(0) = New SqlClient.SqlParameter("@Fecha", SqlDbType.VarChar, 20)
            param(0).Value = fFinal
            param(1) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            param(1).Value = DatosEmpresa.idEmpresa

            Tablas(0) = "tbl"
            SqlHelper.FillDataset(conection, CommandType.StoredProcedure, "SPVehicularConsolidado", ds, Tablas, param)
            LiberarReporte()
            reporte = New crVehicularConsolidado
            reporte.SetDataSource(ds.Tables("tbl"))
            crVehicularReportes.ReportSource = reporte
            Me.crVehicularReportes.Show()
            reporte = Nothing

        End Using
    End Sub

#End Region

    ''' <summary>
    ''' Releases the last report when the window closes, so its document is not left open after the
    ''' form is gone.
    ''' </summary>
    Private Sub frmVehicularReportes_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        LiberarReporte()
    End Sub

    Private Sub LiberarReporte()
        ' TryCast gives Nothing when the viewer is empty or its source is not a ReportDocument. In
        ' that case the method only clears the viewer, so calling it before any report has been
        ' shown does nothing else.
        Dim lo_Reporte = TryCast(Me.crVehicularReportes.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' The viewer is detached first so that it never points at a document that has already been
        ' closed and disposed.
        Me.crVehicularReportes.ReportSource = Nothing
        If lo_Reporte IsNot Nothing Then
            lo_Reporte.Close()
            lo_Reporte.Dispose()
        End If
    End Sub

End Class
