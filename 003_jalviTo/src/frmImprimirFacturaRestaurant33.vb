' Shows or prints a stored invoice through Crystal Reports. The document type name from fnTipoDoc
' chooses between the payment-complement and invoice stored procedures and reports, and both
' datasets are filled with the same invoice id parameter. For one fixed company RFC, an ordinary
' invoice is printed as a ticket the configured number of times, exported to PDF when a path was
' given, and the form closes without showing anything. Otherwise the report is shown in the viewer
' and, for a CFD, also exported to the PDF path.
Imports ClassDatos
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class frmImprimirFacturaRestaurant33

    Private ld_idFactura As Integer
    Private ld_ArchivoPDF As String
    Private esCFD As Boolean
    ''' <summary>
    ''' The id, PDF path and CFD flag are only stored here; the Load handler does all the work with
    ''' them.
    ''' </summary>
    Public Sub New(ByVal idFactura As Integer, ByVal ArchivoPDF As String, ByVal CFD As Boolean)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_idFactura = idFactura
        ld_ArchivoPDF = ArchivoPDF
        esCFD = CFD
    End Sub

    ''' <summary>
    ''' Resolves the invoice's document type name with two queries over one open connection: first
    ''' the type id from Facturas, then its name from TipoDocumento. Any exception returns an empty
    ''' string, which makes the Load handler treat the document as a regular invoice.
    ''' </summary>
    Public Function fnTipoDoc(ByVal idFac As Integer) As String
        Dim IDdoc As Integer = 0
        Using CON As New SqlConnection(StringConection)
            Try
                Dim SQl = "Select idTipoDocumento from Facturas Where idfactura = @idFac"
                Using cmd2 As New SqlClient.SqlCommand(SQl, CON)
                    cmd2.Parameters.AddWithValue("@idFac", idFac)
                    CON.Open()
                    IDdoc = cmd2.ExecuteScalar
                End Using
                Dim SQl2 = "Select TipoDocumento from TipoDocumento Where idTipoDocumento = @idDoc"
                Using cmd3 As New SqlClient.SqlCommand(SQl2, CON)
                    cmd3.Parameters.AddWithValue("@idDoc", IDdoc)
                    Return cmd3.ExecuteScalar
                End Using
            Catch ex As Exception
                Return ""
            Finally
                CON.Close()
            End Try
        End Using
    End Function
    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim TipoFact As String = UCase(fnTipoDoc(ld_idFactura))
        Using CON As New SqlConnection(StringConection)
            Dim nomSP As String
            ' TipoFact was upper-cased, so a type name containing "pago" in any letter case
            ' selects the payment-complement procedure and report.
            If TipoFact.Contains("PAGO") Then
                nomSP = "SPImprimeComplementoPagos"
            Else
                nomSP = "SPFactura"
            End If

            Dim arrTablas(0) As String
            Dim arrTablasRelacionado(0) As String
            Dim ParaFact(0) As SqlParameter
            Dim dsReporte As New DataSet
            Dim dsReporteRelacionados As New DataSet

            ParaFact(0) = New SqlParameter("@idFactura", SqlDbType.Int)
            ParaFact(0).Value = ld_idFactura

            arrTablas(0) = "tbl"
            ClassDatos.SqlHelper.FillDataset(CON, CommandType.StoredProcedure, nomSP, dsReporte, arrTablas, ParaFact)

            arrTablasRelacionado(0) = "CFDiRelacionados"
            ClassDatos.SqlHelper.FillDataset(CON, CommandType.StoredProcedure, "SPFacturaCFDiRelacionado", dsReporteRelacionados, arrTablasRelacionado, ParaFact)

            Dim objReporte As ReportDocument
            If TipoFact.Contains("PAGO") Then
                objReporte = New crFacturaComplementoPago2017
            Else
                ' This branch never reaches the viewer. It prints, optionally exports, closes the
                ' report and the form, and exits.
                If DatosEmpresa.RFC.Contains("BOA150618T77") Then
                    objReporte = New crTicket_Factura_SyviLin2017
                    objReporte.SetDataSource(dsReporte.Tables("tbl"))

                    For i As Integer = 1 To ContaConfiguracion.CantidadCopiasTicket
                        objReporte.PrintToPrinter(1, False, 0, 0)
                    Next

                    Dim DisDestination As New DiskFileDestinationOptions
                    Dim ExportsOptions As ExportOptions = objReporte.ExportOptions
                    DisDestination.DiskFileName = ld_ArchivoPDF

                    With ExportsOptions
                        .DestinationOptions = DisDestination
                        .ExportDestinationType = ExportDestinationType.DiskFile
                        .ExportFormatType = ExportFormatType.PortableDocFormat
                    End With

                    ' An empty path skips the export, so only the printed copies are produced.
                    If ld_ArchivoPDF <> "" Then
                        objReporte.Export()
                    End If
                    objReporte.Close()
                    objReporte.Dispose()
                    Me.Close()
                    Exit Sub
                End If
                objReporte = New crFacturaRestaurant2017
            End If
            objReporte.SetDataSource(dsReporte.Tables("tbl"))
            Try
                ' Binding the related-CFDI subreport is attempted and any error is ignored, so a
                ' report without that subreport still displays.
                objReporte.OpenSubreport("crFacturaCFDiRelacionados.rpt").SetDataSource(dsReporteRelacionados.Tables("CFDiRelacionados"))
            Catch ex As Exception
            End Try
            crFactura.ReportSource = objReporte
            crFactura.Show()

            ' The export reuses the report already bound to the viewer and writes the PDF only
            ' when a path was supplied.
            If esCFD Then
                Dim DisDestination As New DiskFileDestinationOptions
                Dim ExportsOptions As ExportOptions = objReporte.ExportOptions
                DisDestination.DiskFileName = ld_ArchivoPDF

                With ExportsOptions
                    .DestinationOptions = DisDestination
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                End With
                If ld_ArchivoPDF <> "" Then
                    objReporte.Export()
                End If
            End If
        End Using
    End Sub

End Class
