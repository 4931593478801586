Imports System.Data.SqlClient
Imports ClassDatos.datos

''' <summary>
''' Stock adjustments of a period (SPAjustesProductos), entries, exits or both; printed through
''' frmImprimirReporteAjustesProductos.
''' </summary>
Public Class frmReporteAjustesProductos
    Inherits Telerik.WinControls.UI.ShapedForm

    Dim fInicial, fFinal As String

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmReporteAjustesProductos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillOperacionExistenciaParaReporte(cbOperacion)
        dtpFechaInicial.Value = Now.AddMonths(-1)
        dtpFechaFinal.Value = Now
        btnExport.Enabled = DatosUsuario.ExportarExcel
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using cn As New SqlConnection(StringConection)
            Try
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                Dim t As New DataTable
                Using cmd As New SqlCommand("SPAjustesProductos", cn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@FechaInicial", fInicial)
                    cmd.Parameters.AddWithValue("@FechaFinal", fFinal)
                    cmd.Parameters.AddWithValue("@Operacion", CInt(Val(CStr(cbOperacion.SelectedValue))))
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(t)
                    End Using
                End Using
                dgAjustes.DataSource = t
                If dgAjustes.Columns.Contains("FechaInicial") Then dgAjustes.Columns("FechaInicial").Visible = False
                If dgAjustes.Columns.Contains("FechaFinal") Then dgAjustes.Columns("FechaFinal").Visible = False
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim frm As New frmImprimirReporteAjustesProductos(fInicial, fFinal, CStr(Val(CStr(cbOperacion.SelectedValue))))
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ExportToXML(dgAjustes)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
