' Shows a payroll report of cancelled receipts for a payment-date range and lets the user export
' it, print it or open a receipt's PDF. The two masked date boxes drive everything: leaving either
' box checks its date, and once both are valid and in order, the search runs by itself. The search
' stores both dates in ISO form in fields that printing reuses later. It then fills the grid from
' a stored procedure and sets the grid's headers, formats and widths by column name.
Imports System.Text
Imports System.IO
Imports ClassDatos
Public Class frmReporteNominaCanceladosFechaPago
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' ISO form of the start date from the last successful search; printing reads this and fFinal
    ''' rather than the text boxes.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim TipoDoc As String

    ''' <summary>
    ''' The rounded shape and gray border are set on the form before the designer builds the
    ''' controls.
    ''' </summary>
    Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 2

        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent() .
    End Sub
    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ' Exports whatever rows the grid currently holds, so it reflects the last search.
        ModuleGenerales.ExportToXML(dgRecibos)
    End Sub

    ''' <summary>
    ''' Runs only when neither box still shows the bare mask. The connection is disposed when the
    ''' Using block ends, whether or not the query succeeds.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        If txtFechaInicialPago.Text <> "  /  /" And txtFechaFinalPago.Text <> "  /  /" Then
            Using connection As New SqlClient.SqlConnection(StringConection)
                Try
                    Me.btnBuscar.Cursor = Cursors.WaitCursor
                    'Fechas
                    fInicial = ModuleGenerales.FechaISO(txtFechaInicialPago.Text)
                    fFinal = ModuleGenerales.FechaISO(txtFechaFinalPago.Text)

                    Dim sQuery As New StringBuilder
                    sQuery.Append("EXEC SPNominaRecibosCanceladosxFechaPago ")
                    ' Any single quote in the date is doubled so that it stays inside its SQL
                    ' literal.
                    sQuery.Append("@FechaInicial = '").Append(Replace(fInicial, "'", "''")).Append(" '")
                    sQuery.Append(",@FechaFinal = '").Append(Replace(fFinal, "'", "''")).Append(" '")
                    ' Limits the results to the company of the current session.
                    sQuery.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)

                    ' Every column lookup below goes by name. If the result set lacks one of those
                    ' columns, the lookup fails, and the Catch block reports it as an error
                    ' message.
                    dgRecibos.DataSource = datos.LoadDataSet(sQuery.ToString, connection)


                    dgRecibos.Columns("NombreEmpleado").HeaderText = "Nombre"
                    dgRecibos.Columns("TotalPercepciones").HeaderText = "Percep."
                    dgRecibos.Columns("TotalDeducciones").HeaderText = "Deducc."
                    dgRecibos.Columns("TotalHorasExtra").HeaderText = "H. Extra"
                    dgRecibos.Columns("TotalIncapacidad").HeaderText = "Incap."
                    dgRecibos.Columns("NumeroEmpleado").HeaderText = "No."
                    ' The file paths stay in the grid, hidden, because the cell-click handler
                    ' reads them from each row.
                    dgRecibos.Columns("RutaXML").Visible = False
                    dgRecibos.Columns("RutaCertificado").Visible = False
                    dgRecibos.Columns("Neto").DefaultCellStyle.Format = "c"
                    dgRecibos.Columns("ISR").DefaultCellStyle.Format = "c"
                    dgRecibos.Columns("TotalIncapacidad").DefaultCellStyle.Format = "c"
                    dgRecibos.Columns("TotalHorasExtra").DefaultCellStyle.Format = "c"
                    dgRecibos.Columns("TotalPercepciones").DefaultCellStyle.Format = "c"
                    dgRecibos.Columns("TotalDeducciones").DefaultCellStyle.Format = "c"
                    dgRecibos.Columns("Neto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    dgRecibos.Columns("TotalPercepciones").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    dgRecibos.Columns("TotalDeducciones").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    dgRecibos.Columns("FechaPagar").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    dgRecibos.Columns("FechaIniPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    dgRecibos.Columns("FechaFinPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    dgRecibos.Columns("ISR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    dgRecibos.Columns("TotalIncapacidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    dgRecibos.Columns("TotalHorasExtra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    dgRecibos.Columns("Folio").Width = 50
                    dgRecibos.Columns("Serie").Width = 50
                    dgRecibos.Columns("Neto").Width = 65
                    dgRecibos.Columns("TotalPercepciones").Width = 65
                    dgRecibos.Columns("TotalDeducciones").Width = 65
                    dgRecibos.Columns("ISR").Width = 65
                    dgRecibos.Columns("TotalIncapacidad").Width = 65
                    dgRecibos.Columns("TotalHorasExtra").Width = 65
                    dgRecibos.Columns("NombreEmpleado").Width = 300
                    dgRecibos.Columns("NumeroEmpleado").Width = 40
                    ' Clears the default selection so that no receipt looks picked after a reload.
                    dgRecibos.ClearSelection()

                    sQuery = Nothing
                Catch ex As Exception
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    ' Restores the hand cursor on every path, including after an error.
                    Me.btnBuscar.Cursor = Cursors.Hand
                End Try
            End Using
        End If
    End Sub

    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click
        ' The dates come from the last search, not from the boxes. If the boxes are edited without
        ' searching again, the earlier range is printed.
        If txtFechaInicialPago.Text <> "  /  /" AndAlso fInicial IsNot Nothing Then
            ' Before any search both dates are Nothing, because only the search assigns them, so
            ' nothing is printed then.
            Using oPrint As New frmImprimirReporteNominaCanceladosFechaPago(fInicial, fFinal)
                oPrint.StartPosition = FormStartPosition.CenterScreen
                oPrint.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Clicks on header cells (row index -1) are ignored. The sender is used late-bound as the
    ''' grid.
    ''' </summary>
    Private Sub dgFacturas_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgRecibos.CellContentClick
        If e.RowIndex < 0 Then Exit Sub
        ' A click in the first column opens the receipt's PDF, found next to its XML file.
        If e.ColumnIndex = 0 Then
            Dim row As Integer = CInt(e.RowIndex)
            Dim sRutaPDF As String = CStr(sender.Rows(row).Cells("RutaXML").Value)
            ' Only the extension changes, so a file at C:\r\A1.xml maps to C:\r\A1.pdf.
            sRutaPDF = Path.ChangeExtension(sRutaPDF, "pdf")

            If File.Exists(sRutaPDF) Then
                ' The PDF is opened with Process.Start. If the file is not there yet, the user is
                ' told to print the receipt, which creates it.
                System.Diagnostics.Process.Start(sRutaPDF)
            Else
                datos.ShowErrorMessage("Imprima el recibo de nómina para generar el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If

        'XMLAcuseSAT
        If e.ColumnIndex = 1 Then

            Dim row As Integer = CInt(e.RowIndex)
            Dim sUUID As String = CStr(sender.Rows(row).Cells("UUID").Value)
            ' An empty UUID means the receipt was never stamped, so the user gets a message.
            If sUUID <> "" Then
                Dim sRutaXML As String = CStr(sender.Rows(row).Cells("RutaXML").Value)
                Dim sRutaCert As String = CStr(sender.Rows(row).Cells("RutaCertificado").Value)
                Dim sFechaPagar As String = CStr(sender.Rows(row).Cells("FechaPagar").Value)
            Else
                datos.ShowErrorMessage("Documento no timbrado.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub
    ''' <summary>
    ''' One handler serves both boxes. The trimmed text of an untouched mask is "/  /", so an empty
    ''' box skips the check.
    ''' </summary>
    Private Sub txtFechaInicial_Leave(sender As System.Object, e As System.EventArgs) Handles txtFechaFinalPago.Leave, txtFechaInicialPago.Leave
        Dim vFecha As Date
        If sender.Text.Trim <> "/  /" Then 'Damos formato a las fechas
            Try
                ' With spaces removed, a complete entry of two-digit day, two-digit month and
                ' four-digit year is 10 characters long. A shorter entry is rejected before CDate
                ' is tried.
                If sender.Text.Trim.Replace(" ", "").Length = 10 Then
                    vFecha = CDate(sender.Text)
                Else
                    datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    ' Focus goes back to the bad box so the user must correct it.
                    sender.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                sender.Focus()
                Exit Sub
            End Try
        End If

        If txtFechaInicialPago.Text.Trim <> "/  /" And txtFechaFinalPago.Text.Trim <> "/  /" AndAlso IsDate(txtFechaInicialPago.Text) AndAlso IsDate(txtFechaFinalPago.Text) Then
            Dim iDiffDays As Integer = 0
            ' The +1 makes the count inclusive: equal dates give 1, and a start date one day after
            ' the end gives -1+1 = 0, which is rejected.
            iDiffDays = CInt(DateDiff(DateInterval.Day, CDate(txtFechaInicialPago.Text), CDate(txtFechaFinalPago.Text)) + 1)

            If iDiffDays <= 0 Then
                datos.ShowErrorMessage("La fecha inicial no puede ser posterior a la fecha final.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            ' With both dates valid and in order, the search runs at once, without a click.
            btnBuscar.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Both boxes share this handler, which selects the whole entry so that typing replaces it.
    ''' </summary>
    Private Sub txtFechaInicialPago_Enter(sender As System.Object, e As System.EventArgs) Handles txtFechaInicialPago.Enter, txtFechaFinalPago.Enter
        Dim txtFecha As MaskedTextBox = DirectCast(sender, MaskedTextBox)
        If txtFecha.Name = "txtFechaFinalPago" Then
            txtFechaFinalPago.Focus()
            txtFechaFinalPago.SelectAll()
        End If
        If txtFecha.Name = "txtFechaInicialPago" Then
            txtFechaInicialPago.Focus()
            txtFechaInicialPago.SelectAll()
        End If
    End Sub

    Private Sub frmReporteNominaCanceladosFechaPago_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Export is available only when the current user's ExportarExcel flag is set.
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel
    End Sub
End Class
