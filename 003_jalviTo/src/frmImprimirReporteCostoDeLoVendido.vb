' Shows a Crystal report filled by SPCostoDeLoVendido for a date range, a product type, a
' warehouse, a seller id, an invoice selection string and the Ganancia integer. The constructor
' converts the warehouse and seller strings to integers and stores the rest. Load builds eight
' parameters from these fields and the DatosEmpresa company id, then binds the returned table to
' crCostoDeLoVendido in crVentasPeriodo and replaces an export button. Export_Click writes the
' report as PDF, and FormClosed disposes it.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClassDatos

Public Class frmImprimirReporteCostoDeLoVendido
    Dim ld_FechaIni, ld_FechaFin, ld_Familia As String
    ''' <summary>
    ''' Almacen and Vendedor arrive as strings but are kept here as integers, converted once in the
    ''' constructor.
    ''' </summary>
    Dim ld_Ganancia, ld_Almacen, ld_Vendedor As Integer
    Dim ld_FacturasListar As String
    Public Sub New(ByVal FechaInicial As String, ByVal FechaFinal As String, ByVal Familia As String, ByVal Ganancia As Integer, ByVal Almacen As String, ByVal Vendedor As String, ByVal FacturasListar As String)
        InitializeComponent()
        ld_FechaIni = FechaInicial
        ld_FechaFin = FechaFinal
        ld_Familia = Familia
        ld_Ganancia = Ganancia
        ' CInt throws for text that is not numeric, so a bad warehouse or seller value fails while
        ' the form is being constructed, before Load ever runs.
        ld_Almacen = CInt(Almacen)
        ld_Vendedor = CInt(Vendedor)
        ld_FacturasListar = FacturasListar
    End Sub

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using Conn As New SqlClient.SqlConnection(StringConection)
            ' Upper bound 7 gives the eight parameters filled below, in the order they are passed
            ' to FillDataset.
            Dim Pars(7) As SqlClient.SqlParameter
            Dim ds As New DataSet()
            Dim rpt As ReportDocument
            Dim Tablas(0) As String

            Pars(0) = New SqlParameter("@FechaInicial", SqlDbType.VarChar, 20)
            Pars(0).Value = ld_FechaIni
            Pars(1) = New SqlParameter("@FechaFinal", SqlDbType.VarChar, 20)
            Pars(1).Value = ld_FechaFin
            Pars(2) = New SqlParameter("@idEmpresa", SqlDbType.Int)
            Pars(2).Value = DatosEmpresa.idEmpresa
            ' The product type goes as text with size 10, so SqlClient truncates a longer input
            ' string to ten characters.
            Pars(3) = New SqlParameter("@idTipoProducto", SqlDbType.VarChar, 10)
            Pars(3).Value = ld_Familia
            Pars(4) = New SqlParameter("@Ganancia", SqlDbType.Int)
            Pars(4).Value = ld_Ganancia
            Pars(5) = New SqlParameter("@idAlmacen", SqlDbType.Int)
            Pars(5).Value = ld_Almacen
            Pars(6) = New SqlParameter("@idComisionista", SqlDbType.Int)
            Pars(6).Value = ld_Vendedor
            ' No size is given, so SqlClient sizes this input parameter from the length of the
            ' stored string when the command runs.
            Pars(7) = New SqlParameter("@idFacturasListar", SqlDbType.VarChar)
            Pars(7).Value = ld_FacturasListar

            Tablas(0) = "tbl"
            SqlHelper.FillDataset(Conn, CommandType.StoredProcedure, "SPCostoDeLoVendido", ds, Tablas, Pars)
            rpt = New crCostoDeLoVendido()
            ' The lookup name matches the one in Tablas; the report binds to that filled in-memory
            ' table, which outlives the connection closed at End Using.
            rpt.SetDataSource(ds.Tables("tbl"))
            Me.crVentasPeriodo.ReportSource = rpt
            ChangeExportButton()
            Me.crVentasPeriodo.Show()
        End Using
    End Sub

    Private Sub frmImprimirFactura_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim reportDoc As ReportDocument = TryCast(Me.crVentasPeriodo.ReportSource, ReportDocument)
        If reportDoc IsNot Nothing Then
            ' Clearing the source before Close and Dispose means the viewer no longer points at
            ' the released document; if no report was set, TryCast returns Nothing and nothing is
            ' released.
            Me.crVentasPeriodo.ReportSource = Nothing
            reportDoc.Close()
            reportDoc.Dispose()
        End If
    End Sub

    Private Sub ChangeExportButton()
        For Each control As Control In Me.crVentasPeriodo.Controls
            If TypeOf (control) Is ToolStrip Then
                Dim toolStrip As ToolStrip = CType(control, ToolStrip)
                For Each item As ToolStripItem In toolStrip.Items
                    ' In each ToolStrip, only the first ToolStripButton with ImageIndex 8 is
                    ' copied to a new button at index 0 whose Click runs Export_Click.
                    If TypeOf (item) Is ToolStripButton AndAlso item.ImageIndex = 8 Then
                        Dim exportButton As ToolStripButton = CType(item, ToolStripButton)
                        Dim newExportButton As ToolStripButton = New ToolStripButton()
                        newExportButton.Size = exportButton.Size
                        newExportButton.Padding = exportButton.Padding
                        newExportButton.Margin = exportButton.Margin
                        newExportButton.TextImageRelation = exportButton.TextImageRelation
                        newExportButton.Text = exportButton.Text
                        newExportButton.ToolTipText = exportButton.ToolTipText
                        newExportButton.ImageScaling = exportButton.ImageScaling
                        newExportButton.ImageAlign = exportButton.ImageAlign
                        newExportButton.ImageIndex = exportButton.ImageIndex
                        newExportButton.Visible = exportButton.Visible
                        newExportButton.Enabled = exportButton.Enabled
                        toolStrip.Items.Insert(0, newExportButton)
                        AddHandler newExportButton.Click, AddressOf Export_Click
                        ' Exiting right after the insert keeps the enumeration off the modified
                        ' item collection.
                        Exit For
                    End If
                Next
            End If
        Next

        Me.crVentasPeriodo.ShowExportButton = False
    End Sub

    Private Sub Export_Click(sender As Object, e As EventArgs)
        Dim saveFileDialog1 As SaveFileDialog = New SaveFileDialog()
        saveFileDialog1.Title = "Exportar Informe"
        saveFileDialog1.Filter = "Adobe Acrobat (*.pdf)|*.pdf"
        saveFileDialog1.FilterIndex = 1

        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim destOpt As New DiskFileDestinationOptions()
            ' CType requires the ReportDocument that Load assigned; its ExportOptions are modified
            ' in place before Export writes the PDF to disk.
            Dim reportDoc As ReportDocument = CType(crVentasPeriodo.ReportSource, ReportDocument)
            Dim expOpts As ExportOptions = reportDoc.ExportOptions
            destOpt.DiskFileName = saveFileDialog1.FileName()
            expOpts.ExportDestinationOptions = destOpt
            expOpts.ExportDestinationType = ExportDestinationType.DiskFile
            expOpts.ExportFormatType = ExportFormatType.PortableDocFormat
            reportDoc.Export(expOpts)
        End If
    End Sub
End Class
