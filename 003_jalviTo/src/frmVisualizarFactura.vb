' Displays one invoice as a Crystal report. The constructor stores the invoice id. On load, the
' document type's name is looked up. A name containing "PAGO" selects the payment stored procedure
' and payment report. Any other name uses SPFactura with the CFDI or sales-note format. Closing
' the form detaches and disposes the report.
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmVisualizarFactura
    ''' <summary>
    ''' Invoice id kept from construction for the load handler.
    ''' </summary>
    Dim ld_idFactura As Integer

    Public Sub New(ByVal idFactura As Integer)
        InitializeComponent()
        ld_idFactura = idFactura
    End Sub

    ''' <summary>
    ''' Two scalar queries share one opened connection: first the invoice's type id, then that
    ''' type's name. Any exception yields an empty string, which the caller treats as a non-payment
    ''' document.
    ''' </summary>
    Function fnTipoDoc(ByVal idFac As Integer) As String
        Dim idTipoFac As Integer = 0
        Using conn As New SqlClient.SqlConnection(StringConection)
            Try
                Dim text As String = "Select idTipoDocumento from Facturas " _
                                   & "Where idfactura = @idFactura"
                Using cmd As New SqlClient.SqlCommand(text, conn)
                    cmd.Parameters.AddWithValue("@idFactura", idFac)
                    conn.Open()
                    idTipoFac = cmd.ExecuteScalar
                End Using
                Dim text2 As String = "Select TipoDocumento from TipoDocumento " _
                                    & "Where idTipoDocumento = @idTipoDocumento"
                Using cmd As New SqlClient.SqlCommand(text2, conn)
                    cmd.Parameters.AddWithValue("@idTipoDocumento", idTipoFac)
                    Return cmd.ExecuteScalar
                End Using
            Catch ex As Exception

                Return ""
            Finally
                conn.Close()
            End Try

        End Using
    End Function

    Private Sub frmImprimirFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Using cn As New SqlConnection(StringConection)
            ' Upper-casing makes the "PAGO" test case-insensitive, so "Pago" and "PAGO" both
            ' select the payment path.
            Dim strTipoDocumento As String = UCase(fnTipoDoc(ld_idFactura))

            Dim nombreSP As String = If(strTipoDocumento.Contains("PAGO"), "SPImprimeComplementoPagos", "SPFactura")
            Dim tablas(0) As String
            Dim [paramArray](0) As SqlParameter
            Dim ds As New DataSet
            [paramArray](0) = New SqlParameter("@idFactura", SqlDbType.Int)
            [paramArray](0).Value = ld_idFactura
            tablas(0) = "tbl"
            SqlHelper.FillDataset(cn, CommandType.StoredProcedure, nombreSP, ds, tablas, [paramArray])
            ' As frmImprimirFactura33 chooses: a payment shows the payments report; any other document
            ' the configured CFDI format when its type is a CFD, else the sales note format.
            Dim filas As DataRowCollection = ds.Tables("tbl").Rows
            ' The Count check avoids indexing an empty table. When the procedure returns no rows,
            ' a non-payment document falls back to the sales-note format.
            Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = If(strTipoDocumento.Contains("PAGO"), New crFacturaComplementoPago2017,
                If(filas.Count > 0 AndAlso fnVerificarSiEsCFD(filas(0)("idTipoDocumento").ToString), FormatoCFDi(), FormatoNotaVenta()))
            ' All report variants are fed the same single table named "tbl" filled above.
            rpt.SetDataSource(ds.Tables("tbl"))
            crFactura.ReportSource = rpt
            crFactura.Show()
        End Using
    End Sub

    Private Sub frmVisualizarFactura_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast returns Nothing if no report was assigned, for example when loading failed, so
        ' the cleanup is skipped.
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(Me.crFactura.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        If rpt IsNot Nothing Then
            ' The viewer is detached first, so it no longer references the report when it is
            ' closed and disposed.
            Me.crFactura.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
