' Loads one transfer's data through the stored procedure SPTransferencia, binds it to a new
' crTransferencia report and shows it in the viewer. Before showing it, the form replaces the
' viewer's own export button with a copy that can only export to PDF through a save dialog. When
' the form closes, the report document is taken off the viewer and released.
Imports jalviTo.ModuleGenerales
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmImprimirTransferencia

    Private ld_idTransferencia As Integer

    Public Sub New(ByVal idTransferencia As Integer)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_idTransferencia = idTransferencia
    End Sub

     
    ''' <summary>
    ''' The dataset table is named "tbl" both when it is filled and when the report reads it, so the
    ''' two names must stay the same.
    ''' </summary>
    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Using cn As New SqlConnection(StringConection)

            Dim ls_tblName() As String
            Dim lc_parSql() As SqlParameter
            Dim ld_dsAux As DataSet
            Dim rep As CrystalDecisions.CrystalReports.Engine.ReportDocument

            ReDim ls_tblName(0)
            ReDim lc_parSql(0)

            ld_dsAux = New DataSet
            lc_parSql(0) = New SqlParameter("@idTransferencia", SqlDbType.Int)
            lc_parSql(0).Value = ld_idTransferencia

            ls_tblName(0) = "tbl"
            SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPTransferencia", ld_dsAux, ls_tblName, lc_parSql)

            ' A new report instance is created on each load and is what FormClosed later closes
            ' and disposes.
            rep = New crTransferencia()
            rep.SetDataSource(ld_dsAux.Tables("tbl"))

            crTransferencia.ReportSource = rep
            ChangeExportButton()
            crTransferencia.Show()

        End Using
    End Sub

    ''' <summary>
    ''' Looks through the viewer's child controls for tool strips and finds the first
    ''' ToolStripButton whose ImageIndex is 8. It copies that button's layout, text and image into a
    ''' new button, inserts it at position 0 and wires it to Export_Click. Exit For leaves only the
    ''' inner loop, so each tool strip gets at most one copy.
    ''' </summary>
    Private Sub ChangeExportButton()
        For Each controls As Control In crTransferencia.Controls
            If TypeOf controls Is ToolStrip Then
                Dim ts As ToolStrip = DirectCast(controls, ToolStrip)
                For Each item As ToolStripItem In ts.Items
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then
                        Dim originalButton As ToolStripButton = DirectCast(item, ToolStripButton)
                        Dim exportButton As New ToolStripButton()
                        exportButton.Size = originalButton.Size
                        exportButton.Padding = originalButton.Padding
                        exportButton.Margin = originalButton.Margin
                        exportButton.TextImageRelation = originalButton.TextImageRelation
                        exportButton.Text = originalButton.Text
                        exportButton.ToolTipText = originalButton.ToolTipText
                        exportButton.ImageScaling = originalButton.ImageScaling
                        exportButton.ImageAlign = originalButton.ImageAlign
                        exportButton.ImageIndex = originalButton.ImageIndex
                        exportButton.Visible = originalButton.Visible
                        exportButton.Enabled = originalButton.Enabled
                        ts.Items.Insert(0, DirectCast(exportButton, ToolStripItem))
                        AddHandler exportButton.Click, AddressOf Export_Click
                        Exit For
                    End If
                Next
            End If
        Next
        ' The built-in export button is hidden even when no matching button was found.
        crTransferencia.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Only PDF is offered. If the dialog is cancelled, nothing is exported.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim File As New SaveFileDialog
        With File
            .Title = "Exportar Informe"
            .Filter = "Adobe Acrobat (*.pdf)|*.pdf"
            .FilterIndex = 1
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The report's own ExportOptions are reused, pointed at the chosen file and set to
                ' PDF before exporting.
                Dim rep As ReportDocument = CType(crTransferencia.ReportSource, ReportDocument)
                Dim opt As ExportOptions = rep.ExportOptions
                Dim df As New DiskFileDestinationOptions
                df.DiskFileName = File.FileName
                With opt
                    .ExportDestinationOptions = df
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                End With
                rep.Export(opt)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Releases the report document shown in the viewer when the form closes.
    ''' </summary>
    Private Sub frmImprimirTransferencia_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Dim rep As ReportDocument = TryCast(crTransferencia.ReportSource, ReportDocument)
        ' The viewer is detached first so it no longer refers to the document that is closed and
        ' disposed next.
        crTransferencia.ReportSource = Nothing
        If rep IsNot Nothing Then
            rep.Close()
            rep.Dispose()
        End If
    End Sub

End Class
