' Shows a sales-by-period Crystal report in a viewer, filtered by the values handed to the
' constructor. The constructor only stores the nine filters. Load turns them into stored-procedure
' parameters, fills a DataSet table named "tbl" and binds a new report to the viewer.
' ChangeExportButton then puts a copy of a toolbar button, wired to Export_Click, in place of the
' viewer's export button; Export_Click writes the bound report as PDF, and FormClosed releases
' that report.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClassDatos


Public Class frmImprimirReporteCFDiPeriodo
    ''' <summary>
    ''' Filter values are kept as text from the constructor until Load builds the parameters from
    ''' them.
    ''' </summary>
    Private ld_FechaIni, ld_FechaFin, ld_Tipo, ld_Comisionista, ld_FolioInicial, ld_FolioFinal, ld_CondicionesPago, ld_Usuario, ld_FacturasListar As String

    ''' <summary>
    ''' Callers must pass every filter up front; nothing is queried until the form loads.
    ''' </summary>
    Public Sub New(FechaInicial As String, FechaFinal As String, Tipo As String, Comisionista As String, FolioInicial As String, FolioFinal As String, CondPago As String, Usuario As String, FacturasListar As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Tipo = Tipo
        ld_Comisionista = Comisionista
        ld_FolioInicial = FolioInicial
        ld_FolioFinal = FolioFinal
        ld_CondicionesPago = CondPago
        ld_Usuario = Usuario
        ld_FacturasListar = FacturasListar
    End Sub

    Private Sub frmImprimirFactura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection is disposed at End Using, once the fill and the report binding are done.
        Using cn As New SqlClient.SqlConnection(StringConection)
            Dim Tablas(0) As String
            ' Ten parameters, indices 0 to 9, matched to the procedure's arguments by name.
            Dim prmParameter(9) As SqlClient.SqlParameter
            Dim ds As New DataSet
            Dim myReporte As CrystalDecisions.CrystalReports.Engine.ReportDocument

            prmParameter(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            prmParameter(0).Value = ld_FechaIni
            prmParameter(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            prmParameter(1).Value = ld_FechaFin
            prmParameter(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            prmParameter(2).Value = DatosEmpresa.idEmpresa
            prmParameter(3) = New SqlClient.SqlParameter("@idTipoDocumento", SqlDbType.VarChar, 10)
            prmParameter(3).Value = ld_Tipo
            prmParameter(4) = New SqlClient.SqlParameter("@idComisionista", SqlDbType.VarChar, 10)
            prmParameter(4).Value = ld_Comisionista
            ' FolioInicial, FolioFinal, CondicionesPago and Usuario are strings bound to Int
            ' parameters; SqlClient converts them when the command executes, so each must hold
            ' numeric text or the fill throws.
            prmParameter(5) = New SqlClient.SqlParameter("@FolioInicial", SqlDbType.Int)
            prmParameter(5).Value = ld_FolioInicial
            prmParameter(6) = New SqlClient.SqlParameter("@FolioFinal", SqlDbType.Int)
            prmParameter(6).Value = ld_FolioFinal
            prmParameter(7) = New SqlClient.SqlParameter("@idCondicionesPago", SqlDbType.Int)
            prmParameter(7).Value = ld_CondicionesPago
            prmParameter(8) = New SqlClient.SqlParameter("@idUsuario", SqlDbType.Int)
            prmParameter(8).Value = ld_Usuario
            prmParameter(9) = New SqlClient.SqlParameter("@idFacturasListar", SqlDbType.VarChar)
            prmParameter(9).Value = ld_FacturasListar
            ' This table name must match the one read back in SetDataSource below.
            Tablas(0) = "tbl"
            SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPVentasPorFecha", ds, Tablas, prmParameter)

            myReporte = New crVentasPeriodo
            myReporte.SetDataSource(ds.Tables("tbl"))
            crVentasPeriodo.ReportSource = myReporte
            ' Runs after the report is bound and before Show, so the toolbar is already changed
            ' when the viewer appears.
            ChangeExportButton()
            crVentasPeriodo.Show()
        End Using
    End Sub

    ''' <summary>
    ''' In each ToolStrip of the viewer, finds the first ToolStripButton whose ImageIndex is 8,
    ''' inserts a copy of its size, spacing, text, image settings and state at position 0 with
    ''' Export_Click as its handler, then hides the viewer's own export button. Exit For stops at
    ''' the first match in each toolbar, but a second call would add another copy.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each ctrl As Control In crVentasPeriodo.Controls
            If TypeOf ctrl Is ToolStrip Then
                Dim ts As ToolStrip = ctrl

                For Each item As ToolStripItem In ts.Items
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then
                        Dim exportbutton As ToolStripButton = item
                        Dim NewExportbutton As New ToolStripButton()
                        NewExportbutton.Size = exportbutton.Size
                        NewExportbutton.Padding = exportbutton.Padding
                        NewExportbutton.Margin = exportbutton.Margin
                        NewExportbutton.TextImageRelation = exportbutton.TextImageRelation
                        NewExportbutton.Text = exportbutton.Text
                        NewExportbutton.ToolTipText = exportbutton.ToolTipText
                        NewExportbutton.ImageScaling = exportbutton.ImageScaling
                        NewExportbutton.ImageAlign = exportbutton.ImageAlign
                        NewExportbutton.ImageIndex = exportbutton.ImageIndex
                        NewExportbutton.Visible = exportbutton.Visible
                        NewExportbutton.Enabled = exportbutton.Enabled
                        ts.Items.Insert(0, NewExportbutton)
                        AddHandler NewExportbutton.Click, AddressOf Export_Click

                        Exit For
                    End If
                Next
            End If
        Next
        ' This runs even when no matching button was found.
        crVentasPeriodo.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Lets the user pick a PDF path and exports the report currently bound to the viewer there;
    ''' cancelling the dialog does nothing.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim ofd As New SaveFileDialog()
        ofd.Title = "Exportar Informe"
        ofd.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        ofd.FilterIndex = 1

        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim diskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions()
            ' DirectCast throws if ReportSource is not a ReportDocument, so this depends on Load
            ' having bound one.
            Dim cryRpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = DirectCast(crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)

            ' The report's own ExportOptions object is changed in place and then passed back to
            ' Export.
            Dim objOpts As CrystalDecisions.Shared.ExportOptions = cryRpt.ExportOptions

            diskOpts.DiskFileName = ofd.FileName
            objOpts.ExportDestinationOptions = diskOpts
            objOpts.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            objOpts.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat

            cryRpt.Export(objOpts)
        End If
    End Sub

    ''' <summary>
    ''' Detaches the report from the viewer before Close and Dispose, so the viewer never holds a
    ''' disposed document; nothing happens if no report was bound.
    ''' </summary>
    Private Sub frmImprimirReporteCFDiPeriodo_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As ReportDocument = TryCast(crVentasPeriodo.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            crVentasPeriodo.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
