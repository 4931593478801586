' Loads the rows of stored procedure SPCorteZTicket33 and shows them in the crCorteZTicket viewer
' through a crCorteZTicket33 report. The rows are filtered by date range, payment and document
' filters, user and the current company. The constructor only stores the filters, and the Load
' handler reads them, so they are fixed once the form is built. On load the viewer's built-in
' export button is hidden and replaced by a look-alike at the front of its toolbar, whose click
' exports only to PDF. On close the report is detached from the viewer, then closed and disposed.
Imports ClassDatos.SqlHelper
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Public Class frmImprimirCorteZTicket
    ''' <summary>
    ''' Filter values captured by the constructor and sent as stored-procedure parameters on Load;
    ''' the dates stay text, so the procedure receives whatever format the caller used.
    ''' </summary>
    Dim ld_FechaIni As String
    Dim ld_FechaFin As String
    Dim ld_idTipoDocumento As String
    Dim ld_idMetodoPago As String
    Dim ld_idFormaPago As String
    Dim ld_idCondicionesPago As String
    Dim ld_idUsuario As String

    ''' <summary>
    ''' The argument order is not the field order: idUsuario comes before idCondicionesPago and
    ''' idFormaPago, so positional callers must follow this signature.
    ''' </summary>
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal idTipoDocumento As String, ByVal idMetodoPago As String, ByVal idUsuario As String, ByVal idCondicionesPago As String, ByVal idFormaPago As String)

        InitializeComponent()

        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_idTipoDocumento = idTipoDocumento
        ld_idMetodoPago = idMetodoPago
        ld_idFormaPago = idFormaPago
        ld_idCondicionesPago = idCondicionesPago
        ld_idUsuario = idUsuario
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ldtsDatos As DataSet 'StatementType - dataTable

        ' One table name, so FillDataset maps the procedure's result to a table called "tbl",
        ' which SetDataSource later reads back by that same name.
        Dim lstrTableNames(0 To 0) As String
        ' Seven parameters at indexes 0 to 6; VB array bounds are upper bounds, so adding a
        ' parameter means raising the 6.
        Dim lprmParam(6) As SqlClient.SqlParameter
        Dim lrd As CrystalDecisions.CrystalReports.Engine.ReportDocument


        'Usamos SqlHelper para traer de la BDs segun nuestro select y el 
        ' ContraseñasConnection String
        Using ldbConnection As New SqlConnection(StringConection)
            '*************************************************************
            'Un DS para cada reporte
            '***** 
            ldtsDatos = New DataSet

            lprmParam(0) = New SqlClient.SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            lprmParam(0).Value = ld_FechaIni
            lprmParam(1) = New SqlClient.SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            lprmParam(1).Value = ld_FechaFin
            lprmParam(2) = New SqlClient.SqlParameter("@idEmpresa", SqlDbType.Int)
            ' The company comes from the shared DatosEmpresa, not from the constructor, so the
            ' report follows whichever company is loaded when the form opens.
            lprmParam(2).Value = DatosEmpresa.idEmpresa
            ' VarChar with no size takes its length from the assigned value.
            lprmParam(3) = New SqlClient.SqlParameter("@idFormaPago", SqlDbType.VarChar)
            lprmParam(3).Value = ld_idFormaPago
            lprmParam(4) = New SqlClient.SqlParameter("@idCondicionesPago", SqlDbType.VarChar)
            lprmParam(4).Value = ld_idCondicionesPago
            lprmParam(5) = New SqlClient.SqlParameter("@idTipoDocumento", SqlDbType.VarChar)
            lprmParam(5).Value = ld_idTipoDocumento
            lprmParam(6) = New SqlClient.SqlParameter("@idUsuario", SqlDbType.VarChar)
            lprmParam(6).Value = ld_idUsuario
            lstrTableNames(0) = "tbl"
            FillDataset(ldbConnection, CommandType.StoredProcedure, "SPCorteZTicket33", ldtsDatos, lstrTableNames, lprmParam)
            lrd = New crCorteZTicket33
            ' The viewer keeps this document as its ReportSource; FormClosed is what closes and
            ' disposes it.
            lrd.SetDataSource(ldtsDatos.Tables("tbl"))
            crCorteZTicket.ReportSource = lrd
            ChangeExportButton()
            crCorteZTicket.Show()
        End Using
    End Sub

    Private Sub ChangeExportButton()
        ' Loop through all the controls on the form 
        ' looking for a ToolStrip
        For Each ctl As Control In crCorteZTicket.Controls
            If TypeOf ctl Is ToolStrip Then
                Dim toolStrip As ToolStrip = ctl

                ' Loop through all of the buttons on the ToolStrip
                ' and find the export ToolStripButton
                For Each tsb As ToolStripItem In toolStrip.Items
                    ' The button is recognised only by ImageIndex 8; if nothing matches, no
                    ' replacement is added, yet the built-in export button is still hidden below.
                    If TypeOf tsb Is ToolStripButton AndAlso _
                       tsb.ImageIndex = 8 Then
                        Dim tsbExport As ToolStripButton = tsb

                        ' Copying size, text, tooltip and image index makes the new button look
                        ' like the one it replaces; only its click is different.
                        Dim tsbPrint As New ToolStripButton
                        tsbPrint.Size = tsbExport.Size
                        tsbPrint.Padding = tsbExport.Padding
                        tsbPrint.Margin = tsbExport.Margin
                        tsbPrint.TextImageRelation = tsbExport.TextImageRelation
                        tsbPrint.Text = tsbExport.Text
                        tsbPrint.ToolTipText = tsbExport.ToolTipText
                        tsbPrint.ImageScaling = tsbExport.ImageScaling
                        tsbPrint.ImageAlign = tsbExport.ImageAlign
                        tsbPrint.ImageIndex = tsbExport.ImageIndex
                        tsbPrint.Visible = tsbExport.Visible
                        tsbPrint.Enabled = tsbExport.Enabled

                        ' Add a ToolStripButton to the ToolStrip
                        ' and a Click event handler
                        toolStrip.Items.Insert(0, tsbPrint)
                        AddHandler tsbPrint.Click, AddressOf Export_Click

                        ' Exit For leaves only the item loop, so each ToolStrip gets at most one
                        ' replacement.
                        Exit For
                    End If
                Next
            End If
        Next

        ' Disable the built-in Export button
        ' so the user doesn't get confused
        crCorteZTicket.ShowExportButton = False

    End Sub

    ''' <summary>
    ''' Offers PDF only; if the dialog is cancelled nothing is exported. It exports the document
    ''' currently in the viewer, so the file holds the data loaded on Load.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim saveFileDialog As New SaveFileDialog
        saveFileDialog.Title = "Exportar Informe"
        saveFileDialog.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        saveFileDialog.FilterIndex = 1

        If saveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim reportDocument As ReportDocument = crCorteZTicket.ReportSource
            Dim exportOptions As ExportOptions = reportDocument.ExportOptions
            Dim diskFileDestinationOptions As New DiskFileDestinationOptions()
            diskFileDestinationOptions.DiskFileName = saveFileDialog.FileName
            exportOptions.ExportDestinationOptions = diskFileDestinationOptions
            exportOptions.ExportDestinationType = ExportDestinationType.DiskFile
            exportOptions.ExportFormatType = ExportFormatType.PortableDocFormat
            reportDocument.Export(exportOptions)
        End If
    End Sub

    Private Sub crCorteZTicket_Load(sender As System.Object, e As System.EventArgs) Handles crCorteZTicket.Load

    End Sub

    Private Sub frmImprimirCorteZTicket_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when the viewer holds no ReportDocument, which skips cleanup. The
        ' source is cleared before Close and Dispose so the viewer is not left pointing at a
        ' disposed document.
        Dim rpt As ReportDocument = TryCast(crCorteZTicket.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            crCorteZTicket.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
