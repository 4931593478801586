Imports ClassDatos.SqlHelper
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing


Public Class frmImprimirReporteCotizacionesPeriodo
    ''' <summary>
    ''' The filter values are kept as strings from the constructor until Load reads them. Changing
    ''' them after Load has run does not refresh the report.
    ''' </summary>
    Dim ld_FechaIni, ld_FechaFin As String
    Dim ld_Vendedor, ld_Estatus, ld_CotizacionesListar, ld_Facturado, ld_Canal, ld_Giro As String
    ''' <summary>
    ''' Positional callers must follow this order, where CotizacionesListar comes before Estatus.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idvendedor As String, ByVal CotizacionesListar As String, _
                   ByVal Estatus As String, ByVal Facturado As String, ByVal Canal As String, ByVal Giro As String)
        InitializeComponent()
        ' Each argument is stored under the field of the same meaning. Load reads only these
        ' fields, so the order of assignment here does not matter.
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Vendedor = idvendedor
        ld_CotizacionesListar = CotizacionesListar
        ld_Estatus = Estatus
        ld_Facturado = Facturado
        ld_Canal = Canal
        ld_Giro = Giro
    End Sub

    ''' <summary>
    ''' SPCotizacionesPorFecha runs as a stored procedure, so parameters bind by name. The Using
    ''' block closes the connection even if the fill throws.
    ''' </summary>
    Private Sub frmImprimirReporteCotizacionesPeriodo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Using cnn As New SqlConnection(StringConection)

            Dim dst As DataSet
            Dim arTable(0) As String
            ' arParam(8) declares nine slots, indexes 0 through 8, and each one is filled below
            ' with one procedure parameter.
            Dim arParam(8) As SqlParameter

            ' Must match the Tables("tbl") lookup passed to SetDataSource.
            arTable(0) = "tbl"
            dst = New DataSet

            ' Dates are sent as VarChar(20), so a longer string is cut to 20 characters.
            arParam(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            arParam(0).Value = Me.ld_FechaIni

            arParam(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            arParam(1).Value = Me.ld_FechaFin

            arParam(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            ' The company id does not come from the constructor, so the rows are limited to
            ' whichever company DatosEmpresa holds when the form loads.
            arParam(2).Value = DatosEmpresa.idEmpresa

            ' The vendor, status, invoiced, channel and line filters are held as strings but sent
            ' as Int, so each must hold integer text such as "3". The conversion happens when the
            ' command runs, and an empty or non-numeric string fails there.
            arParam(3) = New SqlParameter("@idVendedor", SqlDbType.Int)
            arParam(3).Value = ld_Vendedor

            ' Size -1 makes this varchar(max), so a long list is not cut.
            arParam(4) = New SqlParameter("@CotizacionesListar", SqlDbType.VarChar, -1)
            arParam(4).Value = ld_CotizacionesListar

            ' The Estatus filter is what reaches the procedure as @idProceso.
            arParam(5) = New SqlParameter("@idProceso", SqlDbType.Int)
            arParam(5).Value = ld_Estatus

            arParam(6) = New SqlParameter("@Facturado", SqlDbType.Int)
            arParam(6).Value = ld_Facturado

            arParam(7) = New SqlParameter("@idCanal", SqlDbType.Int)
            arParam(7).Value = ld_Canal

            arParam(8) = New SqlParameter("@idGiro", SqlDbType.Int)
            arParam(8).Value = ld_Giro

            ' The name in arTable becomes the table name of the first result set, which is why
            ' dst.Tables("tbl") finds the rows below.
            FillDataset(cnn, CommandType.StoredProcedure, "SPCotizacionesPorFecha", dst, arTable, arParam)

            ' crCotizacionesPeriodo names two things here. After New it is the report class, and
            ' in the next lines it is the viewer control on the form.
            Dim obj As ReportDocument = New crCotizacionesPeriodo


            obj.SetDataSource(dst.Tables("tbl"))
            crCotizacionesPeriodo.ReportSource = obj
            ' ChangeExportButton runs once per load. A second call would find the copied button
            ' first, because it also has ImageIndex 8, and would insert another copy.
            ChangeExportButton()
            crCotizacionesPeriodo.Show()

        End Using


    End Sub

    Private Sub frmImprimirReporteCotizacionesPeriodo_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when ReportSource was never set, for example if the fill failed
        ' in Load, so the cleanup is skipped instead of throwing.
        Dim rpt As ReportDocument = TryCast(Me.crCotizacionesPeriodo.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            ' The viewer is detached first so it no longer refers to a document that is about to
            ' be closed and disposed.
            Me.crCotizacionesPeriodo.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub

#Region "Imprimir/Guardar pdf"

    ''' <summary>
    ''' Replaces the viewer's toolbar button that has ImageIndex 8 with a look-alike whose click
    ''' goes to Export_Click, then turns off the viewer's own export button.
    ''' </summary>
    Private Sub ChangeExportButton()
        Dim toolStrip As ToolStrip
        For Each control As Control In Me.crCotizacionesPeriodo.Controls
            If TypeOf control Is ToolStrip Then
                toolStrip = DirectCast(control, ToolStrip)
                For Each item As ToolStripItem In toolStrip.Items
                    ' The button is chosen only by its ImageIndex. If no button matches, no copy
                    ' is added, yet ShowExportButton is still set to False at the end.
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then

                        Dim defaultButton As ToolStripButton = DirectCast(item, ToolStripButton)
                        ' The copy takes the stock button's layout, text, tooltip and state.
                        ' ImageIndex draws from the strip's image list, so the copy shows the same
                        ' icon without copying the image.
                        Dim customButton As New ToolStripButton

                        customButton.Size = defaultButton.Size
                        customButton.Padding = defaultButton.Padding
                        customButton.Margin = defaultButton.Margin
                        customButton.TextImageRelation = defaultButton.TextImageRelation
                        customButton.Text = defaultButton.Text
                        customButton.ToolTipText = defaultButton.ToolTipText
                        customButton.ImageScaling = defaultButton.ImageScaling
                        customButton.ImageAlign = defaultButton.ImageAlign
                        customButton.ImageIndex = defaultButton.ImageIndex
                        customButton.Visible = defaultButton.Visible
                        customButton.Enabled = defaultButton.Enabled

                        ' Index 0 places the copy first on the strip, not where the stock button
                        ' sat.
                        toolStrip.Items.Insert(0, customButton)
                        AddHandler customButton.Click, New EventHandler(AddressOf Export_Click)

                        ' The inner loop ends right after the insert, so enumeration does not
                        ' continue over the Items collection it has just changed. This keeps it to
                        ' one copy per strip.
                        Exit For
                    End If
                Next
            End If
        Next

        Me.crCotizacionesPeriodo.ShowExportButton = False
    End Sub

    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Title = "Exportar Informe"
        SaveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        SaveFileDialog1.FilterIndex = 1
        ' If the dialog is cancelled, nothing is exported.
        If (SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            Dim objDiskOpt As New DiskFileDestinationOptions
            ' This is the ReportDocument set in Load. The PDF therefore holds exactly the data on
            ' screen, without a second call to the procedure.
            Dim objReport As CrystalDecisions.CrystalReports.Engine.ReportDocument = Me.crCotizacionesPeriodo.ReportSource
            Dim objExportOpt As ExportOptions = objReport.ExportOptions
            objDiskOpt.DiskFileName = SaveFileDialog1.FileName
            objExportOpt.ExportDestinationOptions = objDiskOpt
            objExportOpt.ExportDestinationType = ExportDestinationType.DiskFile
            ' PortableDocFormat is the only format offered, which matches the single .pdf filter
            ' in the dialog.
            objExportOpt.ExportFormatType = ExportFormatType.PortableDocFormat
            objReport.Export(objExportOpt)
        End If
    End Sub
#End Region

End Class
