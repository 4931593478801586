''' <summary>
''' Shows a commission-by-family Crystal report for the filters passed to the constructor, with PDF
''' as the only export format. The constructor only stores the filters. Load sends them to the
''' stored procedure SPComisionesPorFamilia, binds the resulting table to a crComisionesPorFamilia
''' report, and hands the report to the viewer crVentasPeriodo. ChangeExportButton then swaps the
''' viewer's export button for a copy wired to Export_Click. Export_Click relies on Load having set
''' ReportSource first. FormClosed detaches the report and releases it.
''' </summary>
Public Class frmImprimirReporteComisionFamilia
    ''' <summary>
    ''' The filter values stay as text until Load turns them into parameters, so the integer ones
    ''' must hold numeric text or running the procedure fails.
    ''' </summary>
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_Comisionista As String
    Dim ld_Usuario As String
    Dim ld_Familia As String
    Dim ld_FacturasListar As String

    ''' <summary>
    ''' Callers pass the user before the family and the commissioner, an order that differs from the
    ''' other commission report forms.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal USU As String, _
                   ByVal idFamilia As String, ByVal idComisionista As String, ByVal FacturasListar As String)
        InitializeComponent()

        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Comisionista = idComisionista
        ld_Usuario = USU
        ld_Familia = idFamilia
        ld_FacturasListar = FacturasListar
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The Using block disposes the connection once the report has been built and shown.
        Using cnConfig As New SqlClient.SqlConnection(StringConection)
            ' VB arrays take an upper bound, so oParam(6) holds the seven parameters at indices 0
            ' through 6.
            Dim oParam(6) As SqlClient.SqlParameter
            Dim dsInfo As New DataSet
            Dim TableName(0) As String
            Dim oFilial As crComisionesPorFamilia
            TableName(0) = "tbl"

            oParam(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            oParam(0).Value = ld_FechaIni
            oParam(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            oParam(1).Value = ld_FechaFin
            oParam(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            oParam(2).Value = DatosEmpresa.idEmpresa
            oParam(3) = New SqlClient.SqlParameter("@idVendedor", SqlDbType.Int)
            ' The commissioner filter is sent to the procedure under the name @idVendedor.
            oParam(3).Value = ld_Comisionista
            oParam(4) = New SqlClient.SqlParameter("@idUsuario", SqlDbType.Int)
            oParam(4).Value = ld_Usuario
            oParam(5) = New SqlClient.SqlParameter("@idTipoProducto", SqlDbType.Int)
            oParam(5).Value = ld_Familia
            oParam(6) = New SqlClient.SqlParameter("@idFacturasListar", SqlDbType.VarChar)
            oParam(6).Value = ld_FacturasListar


            ' The result is filled under the name in TableName, which is why it can be read back
            ' as Tables("tbl"). If the procedure returns no such table, SetDataSource receives
            ' Nothing.
            ClassDatos.SqlHelper.FillDataset(cnConfig, CommandType.StoredProcedure, "SPComisionesPorFamilia", dsInfo, TableName, oParam)

            oFilial = New crComisionesPorFamilia
            oFilial.SetDataSource(dsInfo.Tables("tbl"))
            Me.crVentasPeriodo.ReportSource = oFilial
            ' This runs after ReportSource is set, so the replacement button can only be clicked
            ' once there is a report to export.
            ChangeExportButton()
            Me.crVentasPeriodo.Show()
        End Using
    End Sub

    Private Sub frmImprimirReporteComisionFamilia_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast gives Nothing when the source is missing or not a ReportDocument, and in that
        ' case only the viewer is cleared.
        Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' The viewer is detached before Close and Dispose, so it never holds a disposed document.
        Me.crVentasPeriodo.ReportSource = Nothing
        If report IsNot Nothing Then
            report.Close()
            report.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Scans every ToolStrip inside the viewer and adds a copy of the export button at the front of
    ''' that strip, with its own Click handler. The built-in export is then hidden. If no button
    ''' matches, the built-in export is still hidden and no replacement appears.
    ''' </summary>
    Private Sub ChangeExportButton()

        '** buscamos el botón de exportar **'
        For Each ctrl As Control In crVentasPeriodo.Controls
            If TypeOf ctrl Is ToolStrip Then
                Dim tStrip As ToolStrip = ctrl

                For Each tItem As ToolStripItem In tStrip.Items
                    ' The button is matched by its image index alone. Its text and name are not
                    ' checked.
                    If TypeOf tItem Is ToolStripButton AndAlso tItem.ImageIndex = 8 Then
                        '** buscamos el botón de exportar **'
                        Dim oldExportButton As ToolStripButton = tItem

                        '** creamos una copia de él **'
                        Dim newExportButton As New ToolStripButton
                        newExportButton.Size = oldExportButton.Size
                        newExportButton.Padding = oldExportButton.Padding
                        newExportButton.Margin = oldExportButton.Margin
                        newExportButton.TextImageRelation = oldExportButton.TextImageRelation
                        newExportButton.Text = oldExportButton.Text
                        newExportButton.ToolTipText = oldExportButton.ToolTipText
                        newExportButton.ImageScaling = oldExportButton.ImageScaling
                        newExportButton.ImageAlign = oldExportButton.ImageAlign
                        newExportButton.ImageIndex = oldExportButton.ImageIndex
                        newExportButton.Visible = oldExportButton.Visible
                        newExportButton.Enabled = oldExportButton.Enabled

                        '** sustituimos el botón de exportar por el nuevo **'
                        tStrip.Items.Insert(0, newExportButton)

                        '** añadimos el evento **'
                        AddHandler newExportButton.Click, AddressOf Export_Click

                        ' This leaves only the inner loop, so each ToolStrip gets at most one
                        ' copy, but later strips are still scanned.
                        Exit For
                    End If
                Next
            End If
        Next

        '** ocultamos el botón de exportar **'
        Me.crVentasPeriodo.ShowExportButton = False

    End Sub

    ''' <summary>
    ''' Choosing Cancel exports nothing. The file dialog only offers .pdf, and the format is forced
    ''' to PDF whatever name is typed.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SaveFileDialog1 As New SaveFileDialog

        SaveFileDialog1.Title = "Exportar Informe"
        SaveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        SaveFileDialog1.FilterIndex = 1

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument
            Dim options As CrystalDecisions.Shared.ExportOptions
            Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
            ' The viewer's source is assigned straight to a ReportDocument, so it must be the
            ' report set in Load.
            report = crVentasPeriodo.ReportSource
            options = report.ExportOptions
            DiskOpts.DiskFileName = SaveFileDialog1.FileName
            options.ExportDestinationOptions = DiskOpts
            options.ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
            options.ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat

            ' Export writes to the chosen path, and any I/O or engine error is raised from this
            ' click handler.
            report.Export(options)
        End If
    End Sub

End Class
