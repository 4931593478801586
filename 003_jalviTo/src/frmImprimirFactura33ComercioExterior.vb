Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' La factura con complemento de comercio exterior: el reporte de la factura más las tablas del
''' complemento (encabezado, mercancías, destinatarios, propietarios) en sus subreportes.
''' </summary>
Public Class frmImprimirFactura33ComercioExterior
    Inherits frmImprimirFactura33

    Private ld_idComplemento As Integer

    Public Sub New(ByVal idFactura As Integer, ByVal ArchivoPDF As String, ByVal CFD As Boolean, ByVal idComplemento As Integer)
        MyBase.New(idFactura, ArchivoPDF, CFD)
        ld_idComplemento = idComplemento
        Me.Name = "frmImprimirFactura33ComercioExterior"
    End Sub

    Protected Overrides Function CrearReporte() As ReportDocument
        Dim objReporte As ReportDocument = MyBase.CrearReporte()
        For Each vTabla As String In {"ComercioExterior", "ComercioExteriorMercancias", "ComercioExteriorDestinatario", "ComercioExteriorPropietario"}
            Dim ds As New DataSet
            Dim ParaFact(0) As SqlParameter
            ParaFact(0) = New SqlParameter("@idFactura", SqlDbType.Int)
            ParaFact(0).Value = ld_idFactura
            Using cn As New SqlConnection(StringConection)
                ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPFacturaComplemento" & vTabla, ds, New String() {vTabla}, ParaFact)
            End Using
            Try
                objReporte.OpenSubreport("cr" & vTabla & ".rpt").SetDataSource(ds.Tables(vTabla))
            Catch ex As Exception
            End Try
        Next
        Return objReporte
    End Function

End Class
