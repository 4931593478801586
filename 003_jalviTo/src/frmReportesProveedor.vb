' Shows report options for a single supplier, whose id and name arrive through the constructor. On
' load, the date pickers default to the past month. Each of the three link labels converts the
' selected range with FechaISO and opens its own report form modally for this supplier. The
' fInicial and fFinal fields are overwritten on every click.
Imports Telerik.WinControls
Public Class frmReportesProveedor
    Dim fInicial As String
    Dim fFinal As String
    Public Sub New(IDProveedor As Integer, NombreProveedor As String)
        MyClass.Shape = New RoundRectShape(12)
        MyClass.BorderColor = Color.Gray
        MyClass.BorderWidth = 2

        InitializeComponent()
        ' The id is kept as text, and each report handler reads it back from this box. The
        ' payables handler parses it with CInt, so it must stay numeric.
        Me.txtidProveedor.Text = IDProveedor
        Me.lblProveedor.Text = NombreProveedor
    End Sub
    'Salir
    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    Private Sub frmReportesProveedor_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' For example, opening the form on 15 March gives a range from 15 February to 15 March.
        Me.dtpFechaInicial.Value = Now.AddMonths(-1)
        Me.dtpFechaFinal.Value = Now
    End Sub

    Private Sub lblReporteFacturasPorPagar_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblReporteFacturasPorPagar.LinkClicked
        ' The date becomes a culture-dependent short date string, dropping the time, before
        ' FechaISO reformats it.
        fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString())
        fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString())
        Dim frm As New frmImprimirReporteFacturasPorPagar(fInicial, fFinal, CInt(Me.txtidProveedor.Text))
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly here.
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    Private Sub lblReporteMovimientos_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblReporteMovimientos.LinkClicked
        fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString())
        fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString())
        ' The id is passed as text here, not converted with CInt.
        Dim frm As New frmImprimirReporteMovimientosProveedor(fInicial, fFinal, Me.txtidProveedor.Text)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

    Private Sub lblReporteFacturasRecibidas_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblReporteFacturasRecibidas.LinkClicked
        fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString())
        fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString())
        Dim frm As New frmImprimirReportefacturasProveedor(fInicial, fFinal, Me.txtidProveedor.Text)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub
End Class
