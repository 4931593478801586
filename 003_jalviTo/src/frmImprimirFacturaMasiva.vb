' Exports one invoice to a PDF file through a Crystal Reports viewer form that closes itself once
' the export is done. The constructor stores the invoice id and the target path. Load asks
' fnTipoDoc for the document type, picks the stored procedure for that type, fills three datasets
' and binds them to the report and its two subreports. It then exports to disk and calls Close, so
' FormClosing detaches and disposes the report and the viewer.
Imports System.Data.SqlClient

Public Class frmImprimirFacturaMasiva

    ''' <summary>
    ''' Set once in the constructor and only read in Load, which runs after it.
    ''' </summary>
    Private ld_idFactura As Integer
    Private ld_ArchivoPDF As String

    Public Sub New(ByVal idFactura As Integer, ByVal ArchivoPDF As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ld_idFactura = idFactura
        ld_ArchivoPDF = ArchivoPDF
    End Sub


    ''' <summary>
    ''' Runs two lookups on one open connection: the invoice's document type id, then that type's
    ''' name. Any exception, including a cast of the returned value to String, is caught, so the
    ''' caller gets an empty result and never an error.
    ''' </summary>
    Function fnTipoDoc(ByVal idFac As Integer) As String
        Dim ld_IdTipoDocumento As Integer = 0
        Using Conn As New SqlConnection(StringConection)
            Try
                Dim Query As String = "Select idTipoDocumento from Facturas Where idfactura = @idFactura"
                Using cmd As New SqlCommand(Query, Conn)
                    cmd.Parameters.Add("@idFactura", SqlDbType.Int).Value = idFac
                    Conn.Open()
                    ' A missing invoice row makes ExecuteScalar return Nothing, which becomes 0
                    ' here, so the second query then looks up type id 0.
                    ld_IdTipoDocumento = cmd.ExecuteScalar
                End Using

                Query = "Select TipoDocumento from TipoDocumento Where idTipoDocumento = @idTipoDocumento"
                Using cmd As New SqlCommand(Query, Conn)
                    cmd.Parameters.Add("@idTipoDocumento", SqlDbType.Int).Value = ld_IdTipoDocumento

                    Return cmd.ExecuteScalar
                End Using
            Catch ex As Exception
                Return ""
            Finally
                Conn.Close()
            End Try
        End Using
    End Function

    Private Sub frmImprimirFactura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim SPNombre As String
        ' UCase makes the checks below case-insensitive, so "Comprobante" and "COMPROBANTE" choose
        ' the same procedure.
        Dim ld_TipoDoc As String = UCase(fnTipoDoc(ld_idFactura))

        Using Conn As New SqlConnection(StringConection)
            If ld_TipoDoc = "COMPROBANTE" Then
                SPNombre = "SPImprimeComprobante"
            ElseIf ld_TipoDoc.Contains("PAGO") Then
                SPNombre = "SPImprimeComplementoPagos"
            Else
                SPNombre = "SPFactura"
            End If

            Dim TablaFactura(0) As String
            Dim TablaCFDiRelacionados(0) As String
            Dim TablaComplementoLeyendasFiscales(0) As String
            ' The same one-element parameter array goes to all three procedures, so each one is
            ' filtered by @idFactura.
            Dim param(0) As SqlClient.SqlParameter
            Dim Facturas As New DataSet
            Dim FacturasCFDRelacionados As New DataSet
            Dim FacturasComplementoLeyendasFiscales As New DataSet

            param(0) = New SqlClient.SqlParameter("@idFactura", SqlDbType.Int)
            param(0).Value = ld_idFactura

            ' This table name must match the Tables("tbl") lookup used for the main data source.
            TablaFactura(0) = "tbl"
            ClassDatos.SqlHelper.FillDataset(Conn, CommandType.StoredProcedure, SPNombre, Facturas, TablaFactura, param)

            TablaCFDiRelacionados(0) = "CFDiRelacionados"
            ClassDatos.SqlHelper.FillDataset(Conn, CommandType.StoredProcedure, "SPFacturaCFDiRelacionado", FacturasCFDRelacionados, TablaCFDiRelacionados, param)

            'obtner los datos para ComplementoLeyendasFiscales
            TablaComplementoLeyendasFiscales(0) = "ComplementoLeyendasFiscales"
            ClassDatos.SqlHelper.FillDataset(Conn, CommandType.StoredProcedure, "SPFacturaComplementoLeyendasFiscales", FacturasComplementoLeyendasFiscales, TablaComplementoLeyendasFiscales, param)

            Dim cr As CrystalDecisions.CrystalReports.Engine.ReportDocument
            cr = FormatoCFDi

            cr.SetDataSource(Facturas.Tables("tbl"))

            Try
                ' The subreport names must match the subreports embedded in the report that
                ' FormatoCFDi returns.
                cr.OpenSubreport("crFacturaCFDiRelacionados.rpt").SetDataSource(FacturasCFDRelacionados.Tables("CFDiRelacionados"))
            Catch ex As Exception
                'exepcion por que no hay cfdi relacionados! no hacer nada
            End Try
            Try
                cr.OpenSubreport("crSubReporteComplementoLeyendasFiscales.rpt").SetDataSource(FacturasComplementoLeyendasFiscales.Tables("ComplementoLeyendasFiscales"))
            Catch ex As Exception
                'exepcion por que no hay Complemento Leyendas Fiscales! no hacer nada
            End Try

            ' Assigning the report to the viewer lets FormClosing find it later and dispose it.
            crFactura.ReportSource = cr

            If True Then

                Dim diskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim expo As CrystalDecisions.Shared.ExportOptions
                expo = cr.ExportOptions
                ' The report is written to ld_ArchivoPDF as a PDF on disk.
                diskOpts.DiskFileName = ld_ArchivoPDF
                With expo
                    .DestinationOptions = diskOpts
                    .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                End With
                If ld_ArchivoPDF <> "" Then
                    cr.Export()
                End If
            End If
            ' This drops only the local reference; the report is released when the form closes.
            cr = Nothing
        End Using
        ' Closing from Load means the form is never left open for the user. FormClosing disposes
        ' the report, so this call must come after Export.
        Me.Close()

    End Sub

    Private Sub frmImprimirFactura33_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' TryCast gives Nothing when the viewer holds no ReportDocument, and the If below skips
        ' disposal in that case.
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(crFactura.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' The viewer is detached first so it no longer points at the report that is closed and
        ' disposed next.
        crFactura.ReportSource = Nothing
        If rpt IsNot Nothing Then
            rpt.Close()
            rpt.Dispose()
        End If
        crFactura.Dispose()
    End Sub
End Class
