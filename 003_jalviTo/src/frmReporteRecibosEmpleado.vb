' Shows one employee's payroll receipts for a date range and lets the user export the grid or open
' a receipt's PDF. The constructor stores the employee id in txtidEmpleado, and the search reads
' it back from there. On load, the date range is set first and the search is then run by clicking
' btnBuscar in code. The search calls a stored procedure and binds the result to dgMovimientos.
' The grid formatting and the PDF lookup both rely on column names from that result.
Imports System.Data.SqlClient
Imports System.Text
Imports Telerik.WinControls.UI
Imports ClassDatos
Public Class frmReporteRecibosEmpleado
    ''' <summary>
    ''' The rounded border is set before InitializeComponent. The id and name arguments only reach
    ''' the query and the label once the designer controls exist.
    ''' </summary>
    Public Sub New(ByVal IDEmpleado As Integer, ByVal NombreEmpleado As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        txtidEmpleado.Text = IDEmpleado
        lblEmpleado.Text = NombreEmpleado
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' The connection is opened in a Using block, so it is disposed even when the Catch branch
        ' runs.
        Using cn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim query As New StringBuilder
                ' Both dates pass through ToShortDateString, so the time of day is dropped; a
                ' final value of now at 15:30 becomes only today's date.
                Dim FechaInicialISO = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                Dim FechaFinalISO = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                ' The EXEC text is built from four values: the two dates, the id held in
                ' txtidEmpleado, and the company id from DatosEmpresa.
                query.Append("EXEC SPNominaRecibosEmpleadoPorFecha ")
                query.Append("@FechaInicial = '").Append(FechaInicialISO).Append("' ")
                query.Append(",@FechaFinal = '").Append(FechaFinalISO).Append("' ")
                query.Append(",@idEmpleado = ").Append(txtidEmpleado.Text)
                query.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                dgMovimientos.DataSource = datos.LoadDataSet(query.ToString, cn)
                ' Every column named from here on must come back from the procedure. A missing
                ' name gives Nothing, and the next member access throws into the Catch branch,
                ' which shows the message.
                dgMovimientos.Columns("idEmpleado").Visible = False
                dgMovimientos.Columns("ISR").Visible = False

                ' The "c" format follows the current culture's currency symbol and decimals.
                dgMovimientos.Columns("Neto").DefaultCellStyle.Format = "c"
                dgMovimientos.Columns("TotalPercepciones").DefaultCellStyle.Format = "c"
                dgMovimientos.Columns("TotalDeducciones").DefaultCellStyle.Format = "c"
                dgMovimientos.Columns("TotalIncapacidad").DefaultCellStyle.Format = "c"
                dgMovimientos.Columns("TotalHorasExtra").DefaultCellStyle.Format = "c"

                dgMovimientos.Columns("Neto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgMovimientos.Columns("TotalPercepciones").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgMovimientos.Columns("TotalDeducciones").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgMovimientos.Columns("TotalIncapacidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgMovimientos.Columns("TotalHorasExtra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgMovimientos.Columns("Folio").Width = 50
                dgMovimientos.ClearSelection()
                query = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block puts the Hand cursor back whether the search worked or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' For example, opening the form on 17 March sets the range from 1 March to 17 March. The dates
    ''' are set before PerformClick, so the first search uses them.
    ''' </summary>
    Private Sub frmComprasDetalle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        btnExport.Enabled = DatosUsuario.ExportarExcel
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgMovimientos)
    End Sub

    Private Sub dgMovimientos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgMovimientos.CellContentClick
        ' A RowIndex of -1 is a header click and is ignored here; only column 0 acts as the
        ' open-PDF cell.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim i = e.RowIndex
            ' The PDF is expected beside the stored XML: only the file extension becomes
            ' "pdf", so C:\Recibos\12.xml opens C:\Recibos\12.pdf.
            Dim RutaPDF As String = sender.Rows(i).Cells("RutaXML").Value
            RutaPDF = System.IO.Path.ChangeExtension(RutaPDF, ".pdf")
            If System.IO.File.Exists(RutaPDF) Then
                System.Diagnostics.Process.Start(RutaPDF)
            Else
                datos.ShowErrorMessage("Imprima el recibo para generar el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub
End Class
