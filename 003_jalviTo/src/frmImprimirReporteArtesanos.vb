' Builds an artisan-sales Crystal report from the SPVentasArtesanos stored procedure and shows it
' in the form's viewer each time the print button is clicked. The combo box selection sets the
' only parameter, @RFCCliente. Each run swaps in a new report and then closes and disposes the one
' it replaced.
Imports System.Data.SqlClient
Imports ClassDatos.SqlHelper
Public Class frmImprimirReporteArtesanos

    Private Sub Imprimir()

        Using con As New SqlConnection(StringConection)

            Dim tbl(0) As String
            Dim p(0) As SqlClient.SqlParameter
            Dim ds As New DataSet
            p(0) = New SqlClient.SqlParameter("@RFCCliente", SqlDbType.VarChar, 20)
            ' Index 0, the default set on Load, sends an empty string. Any other selection sends
            ' the fixed RFC text.
            If cbFormato.SelectedIndex = 0 Then
                p(0).Value = ""
            Else
                p(0).Value = "XAXX010101000"
            End If
            tbl(0) = "tbl"
            FillDataset(con, CommandType.StoredProcedure, "SPVentasArtesanos", ds, tbl, p)
            Dim rp As New crVentasArtesanos
            rp.SetDataSource(ds.Tables("tbl"))
            ' The old report is captured before the new source is assigned, so it can be released
            ' once the viewer no longer uses it.
            Dim anterior As crVentasArtesanos = TryCast(Me.crCotizacionesPeriodo.ReportSource, crVentasArtesanos)
            Me.crCotizacionesPeriodo.ReportSource = rp
            If anterior IsNot Nothing Then
                anterior.Close()
                anterior.Dispose()
            End If
            Me.crCotizacionesPeriodo.Show()
        End Using

    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Imprimir()

    End Sub

    Private Sub frmImprimirReporteArtesanos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbFormato.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
