''' <summary>
''' The report of one commission agent, opened from the agents' catalog: the commissions its
''' invoices generated (frmReporteComisionesGeneradas) with the agent already chosen.
''' </summary>
Public Class frmComisionistaReporte
    Inherits frmReporteComisionesGeneradas

    Public Sub New(ByVal idComisionista As Integer, ByVal NombreComisionista As String)
        MyBase.New(idComisionista)
        Me.Text = "Comisiones de " & NombreComisionista
    End Sub

End Class
