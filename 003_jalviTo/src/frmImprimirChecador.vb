Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient

''' <summary>
''' Prints the time clock (table checador) for a period: SPChecador gives, per user and day, the
''' four clock-ins and the minutes worked in the morning and in the afternoon.
''' </summary>
Public Class frmImprimirChecador

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmImprimirChecador_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtFechaInicial.Text = Format(New Date(Today.Year, Today.Month, 1), "dd/MM/yyyy")
        txtFechaFinal.Text = Format(Today, "dd/MM/yyyy")
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        If Not IsDate(txtFechaInicial.Text) Or Not IsDate(txtFechaFinal.Text) Then
            ShowErrorMessage("Capture las fechas del periodo.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim dts As New DataSet1
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SPChecador", cn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@FechaInicial", FechaISO(txtFechaInicial.Text))
                cmd.Parameters.AddWithValue("@FechaFinal", FechaISO(txtFechaFinal.Text))
                cmd.Parameters.AddWithValue("@idUsuario", 0)
                Using adp As New SqlDataAdapter(cmd)
                    adp.Fill(dts, "SPChecador")
                End Using
            End Using
        End Using
        Dim rptDocument As New crChecador
        rptDocument.SetDataSource(dts.Tables("SPChecador"))
        Dim rptAnterior As ReportDocument = TryCast(crReporteChecador.ReportSource, ReportDocument)
        crReporteChecador.ReportSource = rptDocument
        If rptAnterior IsNot Nothing Then
            rptAnterior.Close()
            rptAnterior.Dispose()
        End If
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmImprimirChecador_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim rpt As ReportDocument = TryCast(crReporteChecador.ReportSource, ReportDocument)
        If rpt IsNot Nothing Then
            crReporteChecador.ReportSource = Nothing
            rpt.Close()
            rpt.Dispose()
        End If
    End Sub
End Class
