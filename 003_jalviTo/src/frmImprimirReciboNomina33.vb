' Builds one payroll receipt for a single payroll movement and can save it as a PDF file. The
' constructor stores the movement id and the target file path, and all the work then happens in
' the Load handler. That handler runs six stored procedures over one shared connection, each
' filtered by the same movement id. Each result fills a named table of a typed dataset. The
' handler then binds the main table to the report and the other five to its subreports, exports to
' PDF when a path was given, releases the report and closes the form.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Partial Public Class frmImprimirReciboNomina33
    Inherits System.Windows.Forms.Form
    Dim ld_idNomMovimiento As Integer
    Dim ld_ArchivoPDF As String
    ''' <summary>
    ''' All six commands share this connection. It is never opened explicitly here, so each Fill
    ''' opens it and closes it again itself.
    ''' </summary>
    Dim l_conexion As New SqlConnection(StringConection)

    ''' <summary>
    ''' Load reads both values, so they must be set here before the form is shown. An empty
    ''' ArchivoPDF means the receipt is bound but never written to disk.
    ''' </summary>
    Public Sub New(ByVal idNomMovimiento As Integer, ByVal ArchivoPDF As String)
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
        ld_idNomMovimiento = idNomMovimiento
        ld_ArchivoPDF = ArchivoPDF
    End Sub

    Private Sub frmImprimirReciboNomina33_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strArgumentos(0) As String
        Dim prmArgumentos(0) As SqlClient.SqlParameter

        Dim ds As New DataSet
        Dim adp As SqlClient.SqlDataAdapter
        Dim cmd As New SqlCommand
        Dim cmdDeduccion As New SqlCommand
        Dim cmdPercepcion As New SqlCommand
        Dim cmdIncapacidad As New SqlCommand
        Dim cmdHorasExtra As New SqlCommand
        Dim cmdOtrosPagos As New SqlCommand

        Dim adpDeduccion As SqlClient.SqlDataAdapter

        Dim adpPercepciones As SqlClient.SqlDataAdapter
        Dim dtsNomina As New DataSet
        Dim adpNomina As SqlClient.SqlDataAdapter

        Dim dts As New dsMominaDataTables

        Text = "Recibo de nómina"

        Dim crReporte As New crNomina2017

        dts.dtPercepciones.Clear()
        dts.dtDeducciones.Clear()
        dts.dtIncapacidad.Clear()
        dts.dtHorasExtras.Clear()
        dts.dtOtrosPagos.Clear()
        Dim prmMovimiento As SqlParameter

        cmd.Parameters.Clear()
        cmd.Connection = l_conexion
        ' This first result is the receipt header. It goes into dtMovimiento, which the main
        ' report reads at index 0 further down.
        cmd.CommandText = "SPNominaMovimiento12"
        cmd.CommandType = CommandType.StoredProcedure
        prmMovimiento = New SqlClient.SqlParameter("@idNominaMovimiento", SqlDbType.Int)
        prmMovimiento.Value = ld_idNomMovimiento

        cmd.Parameters.Add(prmMovimiento)
        adp = New System.Data.SqlClient.SqlDataAdapter
        adp.SelectCommand = cmd
        ' The table name must match the one used later when binding. Otherwise the rows land in a
        ' table the report never reads.
        adp.Fill(dts, "dtMovimiento")

        Dim prmIdMov As SqlParameter

        cmdPercepcion.Parameters.Clear()
        cmdPercepcion.Connection = l_conexion
        cmdPercepcion.CommandText = "SPNominaMovimientoPercepciones"
        cmdPercepcion.CommandType = CommandType.StoredProcedure
        prmIdMov = New SqlClient.SqlParameter("idNominaMovimiento", SqlDbType.Int)
        prmIdMov.Value = ld_idNomMovimiento
        cmdPercepcion.Parameters.Add(prmIdMov)
        adpPercepciones = New System.Data.SqlClient.SqlDataAdapter
        adpPercepciones.SelectCommand = cmdPercepcion
        adpPercepciones.Fill(dts, "dtPercepciones")

        Dim prmIdMovDeduc As SqlParameter
        Dim prmIdMovIncapac As SqlParameter
        Dim prmIdMovHorasExtras As SqlParameter
        Dim prmIdMovOtrosPagos As SqlParameter

        cmdDeduccion.Parameters.Clear()
        cmdDeduccion.Connection = l_conexion
        cmdDeduccion.CommandText = "SPNominaMovimientoDeducciones"
        cmdDeduccion.CommandType = CommandType.StoredProcedure
        prmIdMovDeduc = New SqlClient.SqlParameter("idNominaMovimiento", SqlDbType.Int)
        prmIdMovDeduc.Value = ld_idNomMovimiento
        cmdDeduccion.Parameters.Add(prmIdMovDeduc)
        adpDeduccion = New SqlClient.SqlDataAdapter
        adpDeduccion.SelectCommand = cmdDeduccion
        adpDeduccion.Fill(dts, "dtDeducciones")

        cmdIncapacidad.Parameters.Clear()
        cmdIncapacidad.Connection = l_conexion
        cmdIncapacidad.CommandText = "SPNominaMovimientoIncapacidad"
        cmdIncapacidad.CommandType = CommandType.StoredProcedure
        prmIdMovIncapac = New SqlClient.SqlParameter("idNominaMovimiento", SqlDbType.Int)
        prmIdMovIncapac.Value = ld_idNomMovimiento
        cmdIncapacidad.Parameters.Add(prmIdMovIncapac)
        ' This one adapter is reused for the last three queries by swapping its SelectCommand.
        ' Each Fill runs whichever command is assigned at that moment.
        adpNomina = New SqlClient.SqlDataAdapter
        adpNomina.SelectCommand = cmdIncapacidad
        adpNomina.Fill(dts, "dtIncapacidad")

        cmdHorasExtra.Parameters.Clear()
        cmdHorasExtra.Connection = l_conexion
        cmdHorasExtra.CommandText = "SPNominaMovimientoHorasExtra"
        cmdHorasExtra.CommandType = CommandType.StoredProcedure
        prmIdMovHorasExtras = New SqlClient.SqlParameter("idNominaMovimiento", SqlDbType.Int)
        prmIdMovHorasExtras.Value = ld_idNomMovimiento
        cmdHorasExtra.Parameters.Add(prmIdMovHorasExtras)
        adpNomina.SelectCommand = cmdHorasExtra
        ' The subreport binding below looks this table up by the same name, "dtHorasExtra".
        adpNomina.Fill(dts, "dtHorasExtra")

        cmdOtrosPagos.Parameters.Clear()
        cmdOtrosPagos.Connection = l_conexion
        cmdOtrosPagos.CommandText = "SPNominaMovimientoOtrosPagos"
        cmdOtrosPagos.CommandType = CommandType.StoredProcedure
        prmIdMovOtrosPagos = New SqlClient.SqlParameter("idNominaMovimiento", SqlDbType.Int)
        prmIdMovOtrosPagos.Value = ld_idNomMovimiento
        cmdOtrosPagos.Parameters.Add(prmIdMovOtrosPagos)
        adpNomina.SelectCommand = cmdOtrosPagos
        adpNomina.Fill(dts, "dtOtrosPagos")

        ' The whole dataset is set first, and then each table is bound explicitly. The subreport
        ' names passed to OpenSubreport must match those embedded in crNomina2017.
        crReporte.SetDataSource(dts)
        crReporte.Database.Tables(0).SetDataSource(dts.Tables("dtMovimiento"))
        crReporte.OpenSubreport("crNominaPercepciones2017.rpt").SetDataSource(dts.Tables("dtPercepciones"))
        crReporte.OpenSubreport("crNominaDeducciones2017.rpt").SetDataSource(dts.Tables("dtDeducciones"))
        crReporte.OpenSubreport("crNominaIncapacidad2017.rpt").SetDataSource(dts.Tables("dtIncapacidad"))
        crReporte.OpenSubreport("crNominaHorasExtra2017.rpt").SetDataSource(dts.Tables("dtHorasExtra"))
        crReporte.OpenSubreport("crNominaOtrosPagos2017.rpt").SetDataSource(dts.Tables("dtOtrosPagos"))
        ' Fill has already closed the connection after each query, so this is only a final close.
        l_conexion.Close()

        crReciboNomina.ReportSource = crReporte


        Dim diskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
        Dim export As ExportOptions

        export = crReporte.ExportOptions

        ' The export options are configured every time, but the file is written only for a
        ' non-empty path. For example, with ArchivoPDF = "" the receipt is bound, nothing is
        ' exported, and the form still closes.
        diskOpts.DiskFileName = ld_ArchivoPDF
        export.DestinationOptions = diskOpts
        export.ExportDestinationType = ExportDestinationType.DiskFile
        export.ExportFormatType = ExportFormatType.PortableDocFormat
        If ld_ArchivoPDF <> "" Then
            crReporte.Export()
        End If
        ' The viewer is detached first so that it no longer refers to the report that is closed
        ' and disposed next.
        crReciboNomina.ReportSource = Nothing
        crReporte.Close()
        crReporte.Dispose()
        ' Because the form closes itself during Load, it is never left open for viewing. Its only
        ' lasting effect is the exported PDF.
        Me.Close()
    End Sub

End Class
