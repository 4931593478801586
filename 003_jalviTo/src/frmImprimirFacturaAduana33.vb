Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' La factura de la agencia aduanal: el formato de factura de la empresa con los datos de
''' SPFacturaAduana (tráfico, pedimento, mercancía y los conceptos de la cuenta de gastos).
''' </summary>
Public Class frmImprimirFacturaAduana33
    Inherits frmImprimirFactura33

    Public Sub New(ByVal idFactura As Integer, ByVal ArchivoPDF As String, ByVal CFD As Boolean)
        MyBase.New(idFactura, ArchivoPDF, CFD)
        Me.Name = "frmImprimirFacturaAduana33"
        FormatoReporte = ContaConfiguracion.idFormatoCFDi
    End Sub

    Protected Overrides Function CrearReporte() As ReportDocument
        Dim objReporte As ReportDocument = MyBase.CrearReporte()
        Dim ds As New DataSet
        Dim ParaFact(0) As SqlParameter
        ParaFact(0) = New SqlParameter("@idFactura", SqlDbType.Int)
        ParaFact(0).Value = ld_idFactura
        Using cn As New SqlConnection(StringConection)
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, "SPFacturaAduana", ds, New String() {"tbl"}, ParaFact)
        End Using
        If ds.Tables("tbl").Rows.Count > 0 Then objReporte.SetDataSource(ds.Tables("tbl"))
        Return objReporte
    End Function

End Class
