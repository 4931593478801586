' Shows the negative-inventory report in a Crystal Reports viewer, with a PDF-only export button
' in place of the viewer's own. The constructor stores the family and warehouse ids. Load runs
' SPNegativos with those ids and the company id, binds the result table to a new crNegativos
' report and hands it to the viewer. Besides the viewer, the form keeps the report in
' ld_rptDocumento: Export_Click reads the report back from the viewer's ReportSource, while
' FormClosed releases it through the field.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Text
Imports ClassDatos

Public Class frmImprimirReporteInventariosNegativos
    Dim ld_idFamilia As String
    Dim ld_idAlmacen As String
    ''' <summary>
    ''' Set in Load and read only by the FormClosed handler, which closes and disposes the report
    ''' through it. It stays Nothing if Load never reached the report creation.
    ''' </summary>
    Dim ld_rptDocumento As ReportDocument

    ''' <summary>
    ''' Stores the ids before the form is shown, since Load reads both fields.
    ''' </summary>
    Public Sub New(ByVal idFamilia As String, ByVal idAlmacen As String)
        'Inicializa formulario
        MyBase.New()
        InitializeComponent()

        'Inicializa variables
        ld_idFamilia = idFamilia
        ld_idAlmacen = idAlmacen
    End Sub

    ''' <summary>
    ''' Runs on this form's Load event through its Handles clause, so the handler's name has no
    ''' effect on when it runs.
    ''' </summary>
    Private Sub frmImprimirReporteInventariosMinimo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using ln_Connection As New SqlConnection(StringConection)
            'Variables
            Dim ls_tables(0) As String
            Dim lds_rptTable As New DataSet
            Dim dst As ReportDocument
            Dim Sql As StringBuilder

            'Inicializa sq;
            Sql = New StringBuilder

            ' Only parameter names go into the text, and the values are passed as SqlParameter
            ' objects. The finished text reads EXEC SPNegativos @idEmpresa =
            ' @idEmpresa,@idTipoProducto = @idTipoProducto,@idAlmacen = @idAlmacen.
            Sql.Append("EXEC SPNegativos ")
            Sql.Append("@idEmpresa = ")
            Sql.Append("@idEmpresa")

            Sql.Append(",@idTipoProducto = ")
            Sql.Append("@idTipoProducto")

            Sql.Append(",@idAlmacen = ")
            Sql.Append("@idAlmacen")

            'Obtiene los datos del SP
            ls_tables(0) = "tbl"
            ' @idTipoProducto is fed from the family id. The result goes into a table named by
            ' ls_tables(0), matching the "tbl" lookup below.
            SqlHelper.FillDataset(ln_Connection, CommandType.Text, Sql.ToString(), lds_rptTable, ls_tables, _
                New SqlParameter("@idEmpresa", DatosEmpresa.idEmpresa), _
                New SqlParameter("@idTipoProducto", ld_idFamilia), _
                New SqlParameter("@idAlmacen", ld_idAlmacen))

            'crea el reporte usando el data set
            dst = New crNegativos
            ' Kept before binding, so FormClosed can still release the report if SetDataSource
            ' throws after this point.
            ld_rptDocumento = dst
            dst.SetDataSource(lds_rptTable.Tables("tbl"))

            'Visualiza el reporte
            crNegativos.ReportSource = dst
            ' Each call inserts another copy of the export button, so it is made once per load.
            ChangeExportButton()
            crNegativos.Show()

            'Limpia la cadena
            Sql = Nothing
        End Using
    End Sub

    ''' <summary>
    ''' Releases the report through the field rather than the viewer. Setting the field to Nothing
    ''' makes a repeated call skip the release.
    ''' </summary>
    Private Sub frmImprimirReporteInventariosNegativos_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        'Libera el reporte
        If ld_rptDocumento IsNot Nothing Then
            ld_rptDocumento.Close()
            ld_rptDocumento.Dispose()
            ld_rptDocumento = Nothing
        End If
    End Sub

    ''' <summary>
    ''' For every ToolStrip among the viewer's direct child controls, copies the first
    ''' ToolStripButton with ImageIndex 8 into a new button at position 0 that calls Export_Click.
    ''' The viewer's own export button is then hidden whether or not a match was found.
    ''' </summary>
    Private Sub ChangeExportButton()
        Dim ctl As Control
        Dim toolStrip1 As ToolStrip
        Dim item As ToolStripItem

        'Walk al all controls on the control/form collection
        For Each ctl In crNegativos.Controls
            'When you find a ToolStrip, cycle through all the items
            'looking for the Export ToolStripButton based on the image index
            If TypeOf ctl Is ToolStrip Then
                toolStrip1 = CType(ctl, ToolStrip)
                For Each item In toolStrip1.Items
                    ' Matching uses only the item type and ImageIndex, and copying ImageIndex
                    ' keeps the new button drawing the same image from the strip's image list.
                    If TypeOf item Is ToolStripButton AndAlso item.ImageIndex = 8 Then
                        'When found, change the click event
                        Dim btn As ToolStripButton = CType(item, ToolStripButton)

                        'Adds new button
                        Dim newbtn As New ToolStripButton

                        'Copies properties
                        newbtn.Size = btn.Size
                        newbtn.Padding = btn.Padding
                        newbtn.Margin = btn.Margin
                        newbtn.TextImageRelation = btn.TextImageRelation
                        newbtn.Text = btn.Text
                        newbtn.ToolTipText = btn.ToolTipText
                        newbtn.ImageScaling = btn.ImageScaling
                        newbtn.ImageAlign = btn.ImageAlign
                        newbtn.ImageIndex = btn.ImageIndex
                        newbtn.Visible = btn.Visible
                        newbtn.Enabled = btn.Enabled

                        'Adds button
                        toolStrip1.Items.Insert(0, newbtn)

                        'Asigna el evento click
                        AddHandler newbtn.Click, AddressOf Export_Click
                        ' Leaving right after Insert means the loop never continues over the Items
                        ' collection it has just changed.
                        Exit For
                    End If
                Next
            End If
        Next

        'Removes the existing button Event
        crNegativos.ShowExportButton = False
    End Sub

    ''' <summary>
    ''' Cancelling the dialog does nothing. On OK, the viewer's report is exported to the chosen
    ''' path, and its export settings are replaced with disk-file PDF ones.
    ''' </summary>
    Private Sub Export_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        'Exportar a formato PDF
        Dim fileDlg As New SaveFileDialog()

        'Seteando valores
        fileDlg.Title = "Exportar Informe"
        fileDlg.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        fileDlg.FilterIndex = 1

        'If the user clicks OK...
        If fileDlg.ShowDialog = DialogResult.OK Then
            Dim mDestOptions As New DiskFileDestinationOptions
            Dim mExOptions As ExportOptions

            Dim mReportDoc As ReportDocument

            ' CType assumes ReportSource still holds the report set in Load.
            mReportDoc = CType(crNegativos.ReportSource, ReportDocument)

            'Obtiene las opciones de reporte
            mExOptions = mReportDoc.ExportOptions

            'Asignando opciones mReportDoc.ExportOptions.DestinationOptions
            mDestOptions.DiskFileName = fileDlg.FileName

            'Asignando opciones...
            mExOptions.ExportDestinationOptions = mDestOptions
            mExOptions.ExportDestinationType = ExportDestinationType.DiskFile
            ' DiskFile together with PortableDocFormat writes a PDF to the path held in
            ' mDestOptions, which matches the dialog's single .pdf filter.
            mExOptions.ExportFormatType = ExportFormatType.PortableDocFormat

            'Opción de exportación
            mReportDoc.Export(mExOptions)
        End If
    End Sub
End Class
