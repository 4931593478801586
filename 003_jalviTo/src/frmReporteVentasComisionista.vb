' Lists sales per commission agent for a date range and lets the user open each invoice's PDF. On
' load the form fills the agent combo, sets the range from the first day of the current month to
' now, and runs the search once, so the grid is populated right away. The search builds an EXEC
' call to SPVentasPorComisionista from the dates, the company id and the chosen agent, then binds
' the result to the grid. It then renames, hides, formats and sizes the grid's columns by name.
' Clicking a cell opens the PDF that sits beside the row's XML path.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos.datos
Imports Microsoft.Office.Interop
Imports System.IO

Public Class frmReporteVentasComisionista
    ''' <summary>
    ''' Each search refreshes these fields: the two dates as formatted by FechaISO, and the agent
    ''' id, which is empty when "0" is selected.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private Usu As String

    Sub New()

        'Comentar para dar forma reundeada al formulario
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        FillComisionista(cbComisionista)
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' This must come after the combo is filled and the dates are set, because the search reads
        ' SelectedValue and both pickers.
        btnBuscar.PerformClick()
    End Sub


    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Call ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Using cnn As New SqlConnection(StringConection)
            Dim Sqlstr As StringBuilder
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                fInicial = FechaISO(Me.dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(Me.dtpFechaFinal.Value.ToShortDateString)
                ' A selected value of "0" is sent to the procedure as @idComisionista = '', while
                ' any other id is passed as it is.
                Usu = If(cbComisionista.SelectedValue.ToString() = "0", "", cbComisionista.SelectedValue.ToString())

                Sqlstr = New StringBuilder()
                Sqlstr.Append("EXEC SPVentasPorComisionista ")
                Sqlstr.Append("@FechaInicial = '")
                Sqlstr.Append(fInicial).Append("' ")
                Sqlstr.Append(",@FechaFinal = '")
                Sqlstr.Append(fFinal).Append("' ")
                Sqlstr.Append(",@idEmpresa = ")
                Sqlstr.Append(DatosEmpresa.idEmpresa)
                Sqlstr.Append(",@idComisionista = '")
                ' Single quotes are doubled so the value stays one SQL literal, for example O'Neil
                ' becomes 'O''Neil'.
                Sqlstr.Append(Usu.Replace("'", "''"))
                Sqlstr.Append("'")

                dgFacturas.DataSource = LoadDataSet(Sqlstr.ToString, cnn)

                ' Every column named from here on must exist in the result set; only Logotipo is
                ' checked first. A missing name throws to the catch below, and the settings
                ' already applied stay in place.
                dgFacturas.Columns("TipoDocumento").HeaderText = "Tipo"
                dgFacturas.Columns("ClienteNombre").HeaderText = "Cliente"
                dgFacturas.Columns("SubTotalAntesDescuento").HeaderText = "Sub Total"
                dgFacturas.Columns("ImporteDescuento").HeaderText = "Desc."
                dgFacturas.Columns("ImporteIVA").HeaderText = "IVA"

                ' Hidden columns such as RutaXML remain in the grid, so the cell-click handler can
                ' still read them.
                If dgFacturas.Columns.Contains("Logotipo") Then dgFacturas.Columns("Logotipo").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False
                dgFacturas.Columns("TipoDocumento").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False

                dgFacturas.Columns("SubTotalAntesDescuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteDescuento").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("ImporteIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("SubTotal").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"

                dgFacturas.Columns("SubTotalAntesDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteDescuento").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("ImporteIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("SubTotal").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("Serie").Width = 50
                dgFacturas.Columns("SubTotalAntesDescuento").Width = 65
                dgFacturas.Columns("ImporteDescuento").Width = 65
                dgFacturas.Columns("ImporteIVA").Width = 65
                dgFacturas.Columns("TipoDocumento").Width = 100
                dgFacturas.Columns("ClienteNombre").Width = 300

                ' Clearing the selection means no row appears selected after the rebind.
                dgFacturas.ClearSelection()

                Sqlstr = Nothing
            Catch ex As Exception
                Call ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block puts the Hand cursor back even when the query or the column
                ' setup fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' Header cells report a row index of -1, so clicks on them are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Dim fila As Integer = e.RowIndex
        Dim rutaPDF As String
        ' sender is used late-bound here; it is the grid that raised the event.
        rutaPDF = sender.Rows(fila).Cells("RutaXML").Value
        ' The PDF is looked for beside the XML: only the extension becomes .pdf.
        rutaPDF = IO.Path.ChangeExtension(rutaPDF, ".pdf")
        If IO.File.Exists(rutaPDF) Then
            ' Process.Start opens the file with whatever application the system associates with
            ' .pdf.
            Process.Start(rutaPDF)
        Else
            ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
        End If
    End Sub

End Class
