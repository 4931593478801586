''' <summary>Imprime la factura guardada con otro de los formatos de factura.</summary>
Public Class frmCambiarFormatoImpresion
    Private vidFactura As Integer

    Public Sub New(ByVal idFactura As Object)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFactura = CInt(Val(idFactura))
    End Sub

    Private Sub frmCambiarFormatoImpresion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        dt.Columns.Add("Reporte")
        dt.Columns.Add("Formato")
        For Each vReporte As String In {"crFactura2017_Azul", "crFactura2017_Rojo", "crFactura2017_Verde", "crFactura2017_Purpura", "crFactura2017_Compacta_LogoRec", "crFactura2017_CompactaConPagare", "crFactura2017_Refaccionaria", "crFactura2017_Ganaderas", "crFactura2018_Premier_LogoRec", "crFactura2018_Premier_VerdeAmarillo"}
            dt.Rows.Add(vReporte, vReporte.Replace("crFactura", "").Replace("_", " ").Trim)
        Next
        cbFormato.DataSource = dt
        cbFormato.DisplayMember = "Formato"
        cbFormato.ValueMember = "Reporte"
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim fImp As New frmImprimirFactura33(vidFactura, "", False)
        fImp.FormatoReporte = CStr(cbFormato.SelectedValue)
        fImp.StartPosition = FormStartPosition.CenterScreen
        fImp.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
