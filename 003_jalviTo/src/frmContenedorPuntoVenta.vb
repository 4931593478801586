Imports System.Data.SqlClient

''' <summary>
''' La caja: una pestaña por ticket (ContaConfiguracion.CantidadTickets), cada una con su
''' pantalla de venta, para atender varias ventas a la vez. Los nombres de las pestañas se
''' capturan en NombrePestanaPuntoventa.
''' </summary>
Public Class frmContenedorPuntoVenta

    Private Sub frmContenedorPuntoVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For i As Integer = 1 To fnCantidadPestanas()
            Dim vVenta As New frmPuntodeVenta
            vVenta.TopLevel = False
            vVenta.FormBorderStyle = FormBorderStyle.None
            vVenta.Dock = DockStyle.Fill
            Dim vPestana As New TabPage("Ticket " & i)
            vPestana.Controls.Add(vVenta)
            tabVentas.TabPages.Add(vPestana)
            vVenta.Show()
        Next
        NombrarPestanas()
    End Sub

    Private Function fnCantidadPestanas() As Integer
        Return Math.Max(1, CInt(Val(ContaConfiguracion.CantidadTickets)))
    End Function

    Private Sub NombrarPestanas()
        Dim vNombres As DataTable = fnConsultaINV("Select NombrePestanaPuntoventa from NombrePestanaPuntoventa order by idNombrePestanaPuntoventa")
        For i As Integer = 0 To Math.Min(vNombres.Rows.Count, tabVentas.TabPages.Count) - 1
            tabVentas.TabPages(i).Text = vNombres.Rows(i)("NombrePestanaPuntoventa").ToString
        Next
    End Sub

    ''' <summary>La venta de la pestaña activa.</summary>
    Public ReadOnly Property VentaActiva As frmPuntodeVenta
        Get
            Return CType(tabVentas.SelectedTab.Controls(0), frmPuntodeVenta)
        End Get
    End Property

    Private Sub tabVentas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabVentas.SelectedIndexChanged
        If tabVentas.SelectedTab IsNot Nothing Then VentaActiva.txtIdentificador.Focus()
    End Sub

    Private Sub btnNombres_Click(sender As Object, e As EventArgs) Handles btnNombres.Click
        Dim frm As New frmNombrePestanaPuntoventa(fnCantidadPestanas())
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        NombrarPestanas()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
