' Works as a launcher for chart windows: each of the eight link labels builds its own chart form,
' shows it modally in the centre of the screen, then disposes it and forces a garbage collection.
' The forms share no state, and nothing passes between this launcher and the chart forms, so each
' click starts from a new instance. The constructor gives the window rounded corners with a grey
' border, and the close button ends it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource

Public Class frmGraficas

    ''' <summary>
    ''' Shape and border are assigned before InitializeComponent, so any value the designer code
    ''' sets for the same properties would replace them.
    ''' </summary>
    Public Sub New()

        ' Rounded-rectangle outline with corners of radius 12.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' Closes only this launcher; chart forms are already closed by the time control returns here.
    ''' </summary>
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every link handler follows one sequence: create, centre, show modally, dispose, drop the
    ''' reference, collect.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim frmCobrosVsPagos As New GraficaCobrosVsPagos
        frmCobrosVsPagos.StartPosition = FormStartPosition.CenterScreen
        ' ShowDialog blocks here until the user closes the chart form, so the lines below run only
        ' after it is gone.
        frmCobrosVsPagos.ShowDialog()
        ' A form shown with ShowDialog is hidden rather than disposed when closed, so its handle
        ' and resources are released explicitly here.
        frmCobrosVsPagos.Dispose()
        frmCobrosVsPagos = Nothing               'libera la referencia (notas importantes su destruccion) 
        ' Forces a full collection after every chart is closed, which adds a pause each time a
        ' chart window is dismissed.
        GC.Collect()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Same modal sequence as above, for another chart form.
        Dim frmComprasAgrupadas As New GraficaComprasAgrupadas
        frmComprasAgrupadas.StartPosition = FormStartPosition.CenterScreen
        frmComprasAgrupadas.ShowDialog()
        frmComprasAgrupadas.Dispose()
        frmComprasAgrupadas = Nothing               'libera la referencia (notas importantes su destruccion) 
        GC.Collect()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim frmVentasAgrupadas As New GraficaVentasAgrupadas
        frmVentasAgrupadas.StartPosition = FormStartPosition.CenterScreen
        frmVentasAgrupadas.ShowDialog()
        frmVentasAgrupadas.Dispose()
        frmVentasAgrupadas = Nothing               'libera la referencia (notas importantes su destruccion) 
        GC.Collect()
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Dim frmVentasAnuales As New GraficaVentasAnuales
        frmVentasAnuales.StartPosition = FormStartPosition.CenterScreen
        frmVentasAnuales.ShowDialog()
        frmVentasAnuales.Dispose()
        frmVentasAnuales = Nothing               'libera la referencia (notas importantes su destruccion) 
        GC.Collect()
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Dim frmVentasDiarias As New GraficaVentasDiaria
        frmVentasDiarias.StartPosition = FormStartPosition.CenterScreen
        frmVentasDiarias.ShowDialog()
        frmVentasDiarias.Dispose()
        frmVentasDiarias = Nothing               'libera la referencia (notas importantes su destruccion) 
        GC.Collect()
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Dim frmVentasMensuales As New GraficaVentasMensuales
        frmVentasMensuales.StartPosition = FormStartPosition.CenterScreen
        frmVentasMensuales.ShowDialog()
        frmVentasMensuales.Dispose()
        frmVentasMensuales = Nothing               'libera la referencia (notas importantes su destruccion) 
        GC.Collect()
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Dim frmVentasVsCobros As New GraficaVentasVsCobros
        frmVentasVsCobros.StartPosition = FormStartPosition.CenterScreen
        frmVentasVsCobros.ShowDialog()
        frmVentasVsCobros.Dispose()
        frmVentasVsCobros = Nothing               'libera la referencia (notas importantes su destruccion) 
        GC.Collect()
    End Sub

    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        ' The last link repeats the sequence; a new link needs its own handler in this same form.
        Dim frmIngresosVsEgresos As New GraficaIngresosVsEgresos
        frmIngresosVsEgresos.StartPosition = FormStartPosition.CenterScreen
        frmIngresosVsEgresos.ShowDialog()
        frmIngresosVsEgresos.Dispose()
        frmIngresosVsEgresos = Nothing               'libera la referencia (notas importantes su destruccion) 
        GC.Collect()
    End Sub

End Class
