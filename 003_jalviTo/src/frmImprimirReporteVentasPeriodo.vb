' Shows a sales-by-period report. The constructor captures twelve filter values. The Load handler
' passes them, with the current company id, to the stored procedure SPVentasNoCFDiPorFecha, picks
' one of two report layouts by the company RFC and binds the result to the viewer.
' ChangeExportButton then places a copied toolbar button at the front that runs Export_Click,
' which writes the report to a PDF file, and hides the viewer's own export button. FormClosed
' detaches and disposes whichever report the viewer holds.
Imports System.Data.SqlClient
Imports ClassDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Public Class frmImprimirReporteVentasPeriodo

    Private ld_FechaIni As String
    Private ld_FechaFin As String
    Private ld_Tipo As String
    Private ld_Comisionista As String
    Private ld_FolioInicial As String
    Private ld_FolioFinal As String
    Private ld_Facturado As String
    Private ld_CondicionesPago As String
    Private ld_Proceso As Integer
    Private ld_Giro As Integer
    Private ld_Usuario As Integer
    Private ld_FacturasListar As String

    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Tipo As String, ByVal Comisionista As String, ByVal FolioInicial As String, ByVal FolioFinal As String, ByVal Facturado As String, ByVal Cond As String, ByVal Proceso As Integer, ByVal Giro As Integer, ByVal Usuario As Integer, ByVal FacturasListar As String)

        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Tipo = Tipo
        ld_Comisionista = Comisionista
        ld_FolioInicial = FolioInicial
        ld_FolioFinal = FolioFinal
        ld_Facturado = Facturado
        ld_CondicionesPago = Cond
        ld_Proceso = Proceso
        ld_Giro = Giro
        ld_Usuario = Usuario
        ld_FacturasListar = FacturasListar

    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using Sqlcon As New SqlClient.SqlConnection(StringConection)
            Dim Tables(0) As String
            ' Thirteen parameters, indices 0 to 12, whose names must match the stored procedure's.
            ' Values held as strings for Int parameters, such as the folios, Facturado and payment
            ' conditions, are converted when the command runs, so they must be numeric text.
            Dim Param(12) As SqlClient.SqlParameter
            Dim dsReporteVtaPeriodo As New DataSet
            Param(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            Param(0).Value = ld_FechaIni
            Param(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            Param(1).Value = ld_FechaFin
            Param(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            Param(2).Value = DatosEmpresa.idEmpresa
            Param(3) = New SqlClient.SqlParameter("@idTipoDocumento", SqlDbType.VarChar, 10)
            Param(3).Value = ld_Tipo
            Param(4) = New SqlClient.SqlParameter("@idComisionista", SqlDbType.VarChar, 10)
            Param(4).Value = ld_Comisionista
            Param(5) = New SqlClient.SqlParameter("@FolioInicial", SqlDbType.Int)
            Param(5).Value = ld_FolioInicial
            Param(6) = New SqlClient.SqlParameter("@FolioFinal", SqlDbType.Int)
            Param(6).Value = ld_FolioFinal
            Param(7) = New SqlClient.SqlParameter("@Facturado", SqlDbType.Int)
            Param(7).Value = ld_Facturado
            Param(8) = New SqlClient.SqlParameter("@idCondicionesPago", SqlDbType.Int)
            Param(8).Value = ld_CondicionesPago
            Param(9) = New SqlClient.SqlParameter("@idProcesoTempladora", SqlDbType.Int)
            Param(9).Value = ld_Proceso
            Param(10) = New SqlClient.SqlParameter("@idGiroComercial", SqlDbType.Int)
            Param(10).Value = ld_Giro
            Param(11) = New SqlClient.SqlParameter("@idUsuario", SqlDbType.Int)
            Param(11).Value = ld_Usuario
            ' VarChar with no size given, so the provider sizes it from the value.
            Param(12) = New SqlClient.SqlParameter("@idFacturasListar", SqlDbType.VarChar)
            Param(12).Value = ld_FacturasListar

            Tables(0) = "tbl"
            SqlHelper.FillDataset(Sqlcon, CommandType.StoredProcedure, "SPVentasNoCFDiPorFecha", dsReporteVtaPeriodo, Tables, Param)

            Dim rptDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument
            ''Carga lo origen de los datos
            Dim bEspecial As Boolean = DatosEmpresa.RFC.Contains("TMO171123962")
            If bEspecial Then
                rptDoc = New crVentasPeriodoTempladora()
            Else
                rptDoc = New crVentasPeriodo()
            End If

            rptDoc.SetDataSource(dsReporteVtaPeriodo.Tables("tbl"))
            Me.crVentasPeriodo.ReportSource = rptDoc
            ' Called on each load, after the report is bound to the viewer.
            ChangeExportButton()
            Me.crVentasPeriodo.Show()

        End Using
    End Sub

    Private Sub frmImprimirReporteVentasPeriodo_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The report is read back from the viewer rather than a field; TryCast yields Nothing when
        ' none was bound, and cleanup is then skipped.
        Dim rptDoc As ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, ReportDocument)
        If rptDoc IsNot Nothing Then
            ' The viewer is detached first so it no longer points at a document that is about to
            ' be disposed.
            Me.crVentasPeriodo.ReportSource = Nothing
            rptDoc.Close()
            rptDoc.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Walks every ToolStrip inside the viewer and, in each, finds the first ToolStripButton whose
    ''' ImageIndex is 8. It copies that button's size, spacing, text, image settings and
    ''' visible/enabled state into a new button, inserts the copy at the front of the strip and
    ''' wires it to Export_Click. The original button stays where it was.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each c1 As Control In Me.crVentasPeriodo.Controls
            If TypeOf c1 Is ToolStrip Then
                Dim tsTool As ToolStrip = CType(c1, ToolStrip)
                For Each item As ToolStripItem In tsTool.Items
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then
                        Dim btnOld As ToolStripButton = CType(item, ToolStripButton)

                        Dim btnNew As New ToolStripButton()
                        btnNew.Size = btnOld.Size
                        btnNew.Padding = btnOld.Padding
                        btnNew.Margin = btnOld.Margin
                        btnNew.TextImageRelation = btnOld.TextImageRelation
                        btnNew.Text = btnOld.Text
                        btnNew.ToolTipText = btnOld.ToolTipText
                        btnNew.ImageScaling = btnOld.ImageScaling
                        btnNew.ImageAlign = btnOld.ImageAlign
                        btnNew.ImageIndex = btnOld.ImageIndex
                        btnNew.Visible = btnOld.Visible
                        btnNew.Enabled = btnOld.Enabled

                        tsTool.Items.Insert(0, btnNew)
                        AddHandler btnNew.Click, AddressOf Export_Click
                        ' Leaves the inner loop right after Insert, because continuing a For Each
                        ' over Items once the collection has changed would throw.
                        Exit For
                    End If
                Next
            End If
        Next
        ' Clears the viewer's own export button flag once the copies are in place, so only the
        ' inserted copies remain for exporting.
        crVentasPeriodo.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Asks for a file name with a PDF-only filter, and exports nothing if the dialog is cancelled.
    ''' Otherwise it takes the bound report's own ExportOptions, points them at that file on disk in
    ''' PDF format and exports.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim sf As New SaveFileDialog()
        sf.Title = "Exportar Informe"
        sf.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        sf.FilterIndex = 1
        If sf.ShowDialog() = DialogResult.OK Then
            Dim dfdo As New DiskFileDestinationOptions()
            Dim expo As ExportOptions
            ' CType here expects the viewer to hold the ReportDocument that Load bound before this
            ' button was added.
            Dim RD As ReportDocument = CType(Me.crVentasPeriodo.ReportSource, ReportDocument)
            expo = RD.ExportOptions
            dfdo.DiskFileName = sf.FileName
            expo.ExportDestinationOptions = dfdo
            expo.ExportDestinationType = ExportDestinationType.DiskFile
            expo.ExportFormatType = ExportFormatType.PortableDocFormat
            RD.Export(expo)
        End If
    End Sub

End Class
