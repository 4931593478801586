' Shows the SPVentasPorUsuario result for a date range and user handed in by the caller, scoped to
' the current company. The constructor must store these values before Load runs the query and
' binds the result table to the report viewer. Load also swaps the viewer's built-in export button
' for a copy whose click opens a save dialog that allows PDF only. The report document is closed
' and disposed when the form closes.
Imports System.Data.SqlClient
Imports ClassDatos
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Public Class frmImprimirReporteVentasUsuario

    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_Usu As String

    ''' <summary>
    ''' Values are kept as given and passed to the procedure unchanged; the user id goes out as a
    ''' varchar(10) parameter.
    ''' </summary>
    Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Usu As String)

        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Usu = Usu


    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The Using block disposes the connection once the report is bound, even if filling or
        ' binding throws.
        Using lo_Conexion As New SqlConnection(StringConection)
            Dim ls_Parametros(0) As String
            Dim lr_SqlParameter(3) As SqlParameter
            Dim ds_Imprimir As New DataSet

            lr_SqlParameter(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            lr_SqlParameter(0).Value = ld_FechaIni
            lr_SqlParameter(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            lr_SqlParameter(1).Value = ld_FechaFin
            lr_SqlParameter(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            lr_SqlParameter(2).Value = DatosEmpresa.idEmpresa
            lr_SqlParameter(3) = New SqlParameter("@idUsuario", SqlDbType.VarChar, 10)
            lr_SqlParameter(3).Value = ld_Usu


            ls_Parametros(0) = "tbl"
            'Generamos los datos a enviar al reporte.
            SqlHelper.FillDataset(lo_Conexion, CommandType.StoredProcedure, "SPVentasPorUsuario", ds_Imprimir, ls_Parametros, lr_SqlParameter)

            'Imprimir
            Dim myReportDocument = New crVentasPeriodo
            myReportDocument.SetDataSource(ds_Imprimir.Tables("tbl"))
            'Mostramos el reporte
            Me.crVentasPeriodo.ReportSource = myReportDocument
            ' Runs once per load, so only one replacement button is added to the toolbar.
            ChangeExportButton()
            Me.crVentasPeriodo.Show()

        End Using
    End Sub

    ''' <summary>
    ''' If Load failed before setting a source, TryCast returns Nothing and nothing is disposed.
    ''' </summary>
    Private Sub frmImprimirReporteVentasUsuario_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim report As ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, ReportDocument)
        If report IsNot Nothing Then
            Me.crVentasPeriodo.ReportSource = Nothing
            report.Close()
            report.Dispose()
        End If
    End Sub

    Private Sub ChangeExportButton()
        ' The viewer's toolbar is found among its child controls, and the export button is
        ' recognised only by ImageIndex 8.
        For Each ctl As Control In Me.crVentasPeriodo.Controls
            If TypeOf ctl Is ToolStrip Then
                Dim ts As ToolStrip = DirectCast(ctl, ToolStrip)
                For Each tsi As ToolStripItem In ts.Items
                    'imagIndex 8 default 
                    'the orther imageIndex can be enumerated by the toolstrip
                    '(right click a toolstrip and select the item)
                    If (TypeOf tsi Is ToolStripButton) AndAlso (tsi.ImageIndex = 8) Then
                        ' The copy takes the original's look, but it is inserted at position 0, so
                        ' it leads the toolbar instead of taking the original's slot.
                        Dim tsb As ToolStripButton = DirectCast(tsi, ToolStripButton)
                        'define a new toolstripbutton
                        Dim tsbNew As New ToolStripButton
                        tsbNew.Size = tsb.Size
                        tsbNew.Padding = tsb.Padding
                        tsbNew.Margin = tsb.Margin
                        tsbNew.TextImageRelation = tsb.TextImageRelation
                        tsbNew.Text = tsb.Text
                        tsbNew.ToolTipText = tsb.ToolTipText
                        tsbNew.ImageScaling = tsb.ImageScaling
                        tsbNew.ImageAlign = tsb.ImageAlign
                        tsbNew.ImageIndex = tsb.ImageIndex
                        tsbNew.Visible = tsb.Visible
                        tsbNew.Enabled = tsb.Enabled
                        ts.Items.Insert(0, tsbNew)
                        'add your click event which handle logic for customizing export options.
                        AddHandler tsbNew.Click, AddressOf Export_Click
                        ' Stops after the first match, which is also needed because inserting into
                        ' Items during the For Each would break the enumeration.
                        Exit For
                    End If
                Next
            End If
        Next
        'hide the origin export button
        Me.crVentasPeriodo.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Exports the report currently shown, always as PDF, to the path chosen by the user.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)

        Dim FileDiag As New SaveFileDialog
        FileDiag.Title = "Exportar Informe"
        FileDiag.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        FileDiag.FilterIndex = 1

        ' If the dialog is cancelled, nothing is exported.
        If (FileDiag.ShowDialog = Windows.Forms.DialogResult.OK) Then
            Dim ddo As New DiskFileDestinationOptions
            Dim eo As ExportOptions
            ' DirectCast assumes Load succeeded in setting a ReportDocument; otherwise this
            ' throws.
            Dim report As ReportDocument = DirectCast(Me.crVentasPeriodo.ReportSource, ReportDocument)

            ' These are the report's own ExportOptions, so each export overwrites the destination
            ' set by the previous one.
            eo = report.ExportOptions
            ddo.DiskFileName = FileDiag.FileName

            eo.ExportDestinationOptions = ddo
            eo.ExportDestinationType = ExportDestinationType.DiskFile

            eo.ExportFormatType = ExportFormatType.PortableDocFormat

            ' Writes the file directly, and export errors are not caught here.
            report.Export(eo)
        End If

    End Sub

End Class
