' Shows a Crystal Reports document filled from the SPCobros stored procedure and lets the user
' save it as PDF. The constructor only stores twelve filter strings. The Load handler turns them,
' plus the company id, into thirteen stored-procedure parameters and fills a DataSet table named
' tbl. It then binds a new crCobros document to the viewer and swaps the viewer's export button
' for one wired to Export_Click. Export_Click writes the viewer's current document to a PDF file,
' and FormClosed detaches and disposes that same document, so the viewer's ReportSource is the
' state all three share.
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirReporteCobros
    ''' <summary>
    ''' Filter values stay strings from construction until Load sends them to the stored procedure;
    ''' several go into Int parameters, so those must hold integer text.
    ''' </summary>
    Dim ld_FechaIni, ld_FechaFin As String
    Dim ld_FormaPago As String
    Dim ld_NumDoc As String
    Dim ld_Filtro As String
    Dim ld_Comisionista, ld_Cobrador As String
    Dim ld_TipoDocumento As String
    Dim ld_CuentaBanco As String
    Dim ld_CondicionesPago As String
    Dim ld_idCliente As String
    Dim ld_idUsuario As String

    ''' <summary>
    ''' Only copies arguments into fields; nothing is queried until Load. The last argument, Cobra,
    ''' feeds ld_Cobrador, and idUSU feeds ld_idUsuario.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, _
        ByVal FormaPago As String, ByVal NumDoc As String, ByVal Filtro As String, ByVal Comisionista As String, ByVal TipoDocumento As String, ByVal CuentaBanco As String, ByVal CondicionesPago As String, _
        ByVal idCliente As String, ByVal idUSU As String, ByVal Cobra As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_FormaPago = FormaPago
        ld_NumDoc = NumDoc
        ld_Filtro = Filtro
        ld_Comisionista = Comisionista
        ld_TipoDocumento = TipoDocumento
        ld_CuentaBanco = CuentaBanco
        ld_CondicionesPago = CondicionesPago
        ld_idCliente = idCliente
        ld_idUsuario = idUSU
        ld_Cobrador = Cobra
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim rptDoc As CrystalDecisions.CrystalReports.Engine.ReportDocument
        ' Thirteen slots, indices 0 to 12, one per stored-procedure parameter; each slot is filled
        ' below before FillDataset receives the array.
        Dim prmPresentacionReporte(12) As SqlClient.SqlParameter
        Dim DatSetReportes As New DataSet

        ' The connection is disposed at the end of this block; the report reads from the filled
        ' DataSet, so it does not need the connection afterwards.
        Using NewConexion As New SqlConnection(StringConection)

            Dim nombresTabla(0) As String

            prmPresentacionReporte(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            prmPresentacionReporte(0).Value = ld_FechaIni

            prmPresentacionReporte(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            prmPresentacionReporte(1).Value = ld_FechaFin

            prmPresentacionReporte(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            prmPresentacionReporte(2).Value = DatosEmpresa.idEmpresa

            prmPresentacionReporte(3) = New SqlParameter("@idFormaPago", SqlDbType.VarChar, 10)
            prmPresentacionReporte(3).Value = ld_FormaPago

            prmPresentacionReporte(4) = New SqlParameter("@NumDoc", SqlDbType.VarChar, 50)
            prmPresentacionReporte(4).Value = ld_NumDoc

            ' Filtro and the id values below are strings placed in Int parameters; they are
            ' converted when the command runs, so text that is not an integer, including an empty
            ' string, cannot be converted and the fill fails.
            prmPresentacionReporte(5) = New SqlParameter("@Filtro", SqlDbType.Int)
            prmPresentacionReporte(5).Value = ld_Filtro

            prmPresentacionReporte(6) = New SqlParameter("@idComisionista", SqlDbType.Int)
            prmPresentacionReporte(6).Value = ld_Comisionista

            prmPresentacionReporte(7) = New SqlParameter("@idTipoDocumento", SqlDbType.Int)
            prmPresentacionReporte(7).Value = ld_TipoDocumento

            prmPresentacionReporte(8) = New SqlParameter("@idCuentaBanco", SqlDbType.Int)
            prmPresentacionReporte(8).Value = ld_CuentaBanco

            prmPresentacionReporte(9) = New SqlParameter("@idCondicionesPago", SqlDbType.Int)
            prmPresentacionReporte(9).Value = ld_CondicionesPago

            prmPresentacionReporte(10) = New SqlParameter("@idCliente", SqlDbType.Int)
            prmPresentacionReporte(10).Value = ld_idCliente

            prmPresentacionReporte(11) = New SqlParameter("@idUsuario", SqlDbType.Int)
            prmPresentacionReporte(11).Value = ld_idUsuario

            prmPresentacionReporte(12) = New SqlParameter("@idCobrador", SqlDbType.Int)
            prmPresentacionReporte(12).Value = ld_Cobrador

            ' This name must match the table looked up on the SetDataSource line; FillDataset
            ' loads the procedure's result into the table given here.
            nombresTabla(0) = "tbl"

            SqlHelper.FillDataset(NewConexion, CommandType.StoredProcedure, "SPCobros", DatSetReportes, nombresTabla, prmPresentacionReporte)
            rptDoc = New crCobros()
            rptDoc.SetDataSource(DatSetReportes.Tables("tbl"))
            Me.crCobros.ReportSource = rptDoc
            ChangeExportButton()
            Me.crCobros.Show()

            ' Only the local reference is dropped; the viewer still holds the document until
            ' FormClosed closes it.
            rptDoc = Nothing
        End Using
    End Sub

    Private Sub ChangeExportButton()

        ' Search every ToolStrip in the viewer.
        For Each ctrl As Control In Me.crCobros.Controls
            If TypeOf ctrl Is ToolStrip Then

                ' Search the ToolStrip items for the Export button.
                Dim ts As ToolStrip = DirectCast(ctrl, ToolStrip)
                For Each item As ToolStripItem In ts.Items
                    ' The button is recognised only by ImageIndex 8; if no button matches, no
                    ' replacement is added, but the built-in export button is still hidden after
                    ' the loop.
                    If TypeOf item Is ToolStripButton AndAlso _
                        item.ImageIndex = 8 Then

                        ' Replace the existing Export button.
                        Dim oldBut As ToolStripButton = _
                            DirectCast(item, ToolStripButton)
                        Dim newBut As New ToolStripButton
                        ' Copy the style and properties.
                        With newBut
                            .Size = oldBut.Size
                            .Padding = oldBut.Padding
                            .Margin = oldBut.Margin
                            .TextImageRelation = oldBut.TextImageRelation
                            .Text = oldBut.Text
                            .ToolTipText = oldBut.ToolTipText
                            .ImageScaling = oldBut.ImageScaling
                            .ImageAlign = oldBut.ImageAlign
                            ' Copying ImageIndex gives the new button the same icon from the
                            ' strip's image list.
                            .ImageIndex = oldBut.ImageIndex
                            .Visible = oldBut.Visible
                            .Enabled = oldBut.Enabled
                        End With
                        ' Add the new button to the strip and 
                        ' wire-up the Click event.
                        ts.Items.Insert(0, newBut)
                        AddHandler newBut.Click, AddressOf Export_Click
                        ' Leaving the item loop right after the insert stops enumeration of a
                        ' collection that has just been changed and keeps to one replacement per
                        ' ToolStrip.
                        Exit For
                    End If
                Next

            End If
        Next

        ' Hide the old Export button.
        Me.crCobros.ShowExportButton = False

    End Sub

    ''' <summary>
    ''' Runs only through the replacement button. Cancelling the dialog exports nothing; on OK the
    ''' viewer's current ReportSource is cast to a ReportDocument and written to the chosen path as
    ''' PDF.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim saveFileDialog1 As New SaveFileDialog
        saveFileDialog1.Title = "Exportar Informe"
        saveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"

        ' With a single filter in the list, index 1 selects it.
        saveFileDialog1.FilterIndex = 1
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then

            Dim CrDiskFileDestinationOptions As  _
                CrystalDecisions.Shared.DiskFileDestinationOptions
            CrDiskFileDestinationOptions = _
                New CrystalDecisions.Shared.DiskFileDestinationOptions()
            Dim CrExportOptions As  _
                   CrystalDecisions.Shared.ExportOptions
            Dim CrReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
            CrReport = CType(Me.crCobros.ReportSource,  _
                CrystalDecisions.CrystalReports.Engine.ReportDocument)

            ' The document's own ExportOptions object is changed in place and then passed back to
            ' Export.
            CrExportOptions = CrReport.ExportOptions
            CrDiskFileDestinationOptions.DiskFileName = saveFileDialog1.FileName
            With CrExportOptions
                .ExportDestinationOptions = CrDiskFileDestinationOptions
                .ExportDestinationType = _
                    CrystalDecisions.Shared.ExportDestinationType.DiskFile
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
            End With
            CrReport.Export(CrExportOptions)
            CrReport = Nothing
        End If
    End Sub

    Private Sub frmImprimirReporteCobros_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when no document was bound, so a form closed before binding skips
        ' the cleanup.
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crCobros.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            ' The viewer is detached first so it holds no reference to the document being closed
            ' and disposed.
            Me.crCobros.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
