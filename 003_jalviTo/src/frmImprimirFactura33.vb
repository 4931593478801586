Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Muestra la factura o el comprobante de pagos en el visor y, si es CFD, la exporta al PDF
''' indicado.
''' </summary>
Public Class frmImprimirFactura33

    Protected ld_idFactura As Integer
    Protected ld_ArchivoPDF As String
    Protected esCFD As Boolean
    ''' <summary>Clase del reporte de factura a usar; vacío (o una que no existe) usa el formato de la configuración.</summary>
    Public Property FormatoReporte As String = ""

    Public Sub New(ByVal idFactura As Integer, ByVal ArchivoPDF As String, ByVal CFD As Boolean)
        InitializeComponent()
        ld_idFactura = idFactura
        ld_ArchivoPDF = ArchivoPDF
        esCFD = CFD
    End Sub

    ''' <summary>Nombre del tipo de documento de la factura; "" si no se encuentra.</summary>
    Protected Function fnTipoDoc(ByVal idFac As Integer) As String
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Select TD.TipoDocumento from Facturas F, TipoDocumento TD Where F.idTipoDocumento = TD.idTipoDocumento and F.idFactura = @idFac", cn)
                cmd.Parameters.AddWithValue("@idFac", idFac)
                cn.Open()
                Return CStr(If(cmd.ExecuteScalar(), ""))
            End Using
        End Using
    End Function

    ''' <summary>El reporte con los datos de la factura; las clases hijas le agregan sus subreportes.</summary>
    Protected Overridable Function CrearReporte() As ReportDocument
        Dim vPago As Boolean = UCase(fnTipoDoc(ld_idFactura)).Contains("PAGO")
        Dim dsReporte As New DataSet
        Dim dsRelacionados As New DataSet
        Dim ParaFact(0) As SqlParameter
        ParaFact(0) = New SqlParameter("@idFactura", SqlDbType.Int)
        ParaFact(0).Value = ld_idFactura
        Using cn As New SqlConnection(StringConection)
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, If(vPago, "SPImprimeComplementoPagos", "SPFactura"), dsReporte, New String() {"tbl"}, ParaFact)
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPFacturaCFDiRelacionado", dsRelacionados, New String() {"CFDiRelacionados"}, ParaFact)
        End Using
        Dim objReporte As ReportDocument
        Dim vTipo As Type = If(FormatoReporte = "", Nothing, Type.GetType("jalviTo." & FormatoReporte.Trim, False, True))
        If vPago Then
            objReporte = New crFacturaComplementoPago2017
        ElseIf vTipo IsNot Nothing AndAlso GetType(ReportDocument).IsAssignableFrom(vTipo) Then
            objReporte = CType(Activator.CreateInstance(vTipo), ReportDocument)
        ElseIf esCFD Then
            objReporte = FormatoCFDi()
        Else
            objReporte = FormatoNotaVenta()
        End If
        objReporte.SetDataSource(dsReporte.Tables("tbl"))
        Try
            objReporte.OpenSubreport("crFacturaCFDiRelacionados.rpt").SetDataSource(dsRelacionados.Tables("CFDiRelacionados"))
        Catch ex As Exception
        End Try
        Return objReporte
    End Function

    Private Sub frmImprimirFactura33_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim objReporte As ReportDocument = CrearReporte()
        crFactura.ReportSource = objReporte
        crFactura.Show()
        If esCFD And ld_ArchivoPDF <> "" Then
            Dim DisDestination As New DiskFileDestinationOptions
            DisDestination.DiskFileName = ld_ArchivoPDF
            With objReporte.ExportOptions
                .DestinationOptions = DisDestination
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
            End With
            objReporte.Export()
        End If
    End Sub

    Private Sub frmImprimirFactura33_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As ReportDocument = TryCast(crFactura.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            crFactura.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
