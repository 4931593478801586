' Shows payroll receipts whose payment date falls in a range the user types into two masked date
' boxes, for the current company. Leaving either box validates it and, once both hold dates in
' order, clicks the search button, which runs a stored procedure and formats the grid it fills.
' The search also stores the converted dates in form fields, which the print button later hands to
' a print form, so printing reflects the last search rather than the current text. Clicking the
' first grid column opens the PDF that sits beside a receipt's XML file.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Text
Imports jalviTo.ModuleGenerales

Public Class frmReporteNominaFechaPago
    ''' <summary>
    ''' fInicial and fFinal hold the dates of the last search after FechaISO conversion; they stay
    ''' empty until a search runs, which keeps printing from starting.
    ''' </summary>
    Dim fInicial, fFinal, TipoDoc As String

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 2

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' Exports whatever rows the grid currently shows.
        ExportToXML(dgRecibos)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' "  /  /" is the mask's text when nothing is typed, so the search runs only when both
        ' boxes have content; partly typed dates pass this check and are left to FechaISO.
        If txtFechaInicialPago.Text <> "  /  /" And txtFechaFinalPago.Text <> "  /  /" Then
            ' The connection is disposed when the Using block ends, also after an error.
            Using cn As New SqlConnection(StringConection)
                Try

                    Me.btnBuscar.Cursor = Cursors.WaitCursor
                    fInicial = ModuleGenerales.FechaISO(Me.txtFechaInicialPago.Text)
                    fFinal = ModuleGenerales.FechaISO(Me.txtFechaFinalPago.Text)
                    Dim strSQL As New StringBuilder()
                    ' The statement is built as text: each converted date goes inside single
                    ' quotes, followed by a space before the closing quote, and the company id is
                    ' appended unquoted.
                    strSQL.Append("EXEC SPNominaRecibosxFechaPago ")
                    strSQL.Append("@FechaInicial = '")
                    strSQL.Append(fInicial).Append(" '")
                    strSQL.Append(",@FechaFinal = '")
                    strSQL.Append(fFinal).Append(" '")
                    strSQL.Append(",@idEmpresa = ")
                    strSQL.Append(DatosEmpresa.idEmpresa)

                    ' The grid is bound first so that the column names below, which come from the
                    ' procedure's result set, exist; if one is missing, the resulting exception is
                    ' caught and shown like any other error.
                    Me.dgRecibos.DataSource = LoadDataSet(strSQL.ToString, cn)
                    Me.dgRecibos.Columns("NombreEmpleado").HeaderText = "Nombre"
                    Me.dgRecibos.Columns("NumeroEmpleado").HeaderText = "No."
                    Me.dgRecibos.Columns("TotalPercepciones").HeaderText = "Percep."
                    Me.dgRecibos.Columns("TotalDeducciones").HeaderText = "Deducc."
                    Me.dgRecibos.Columns("TotalHorasExtra").HeaderText = "H. Extra"
                    Me.dgRecibos.Columns("TotalIncapacidad").HeaderText = "Incap."
                    Me.dgRecibos.Columns("TotalOtroPago").HeaderText = "O.Pagos."
                    ' RutaXML stays in the grid, hidden, because the cell click handler reads it
                    ' to locate the PDF.
                    Me.dgRecibos.Columns("RutaXML").Visible = False

                    ' Format "c" shows the value as currency in the current culture.
                    Me.dgRecibos.Columns("Neto").DefaultCellStyle.Format = "c"
                    Me.dgRecibos.Columns("ISR").DefaultCellStyle.Format = "c"
                    Me.dgRecibos.Columns("TotalIncapacidad").DefaultCellStyle.Format = "c"
                    Me.dgRecibos.Columns("TotalHorasExtra").DefaultCellStyle.Format = "c"
                    Me.dgRecibos.Columns("TotalPercepciones").DefaultCellStyle.Format = "c"
                    Me.dgRecibos.Columns("TotalDeducciones").DefaultCellStyle.Format = "c"
                    Me.dgRecibos.Columns("TotalOtroPago").DefaultCellStyle.Format = "c"

                    Me.dgRecibos.Columns("Neto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Me.dgRecibos.Columns("TotalPercepciones").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Me.dgRecibos.Columns("TotalDeducciones").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Me.dgRecibos.Columns("FechaPagar").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Me.dgRecibos.Columns("FechaIniPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Me.dgRecibos.Columns("FechaFinPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                    Me.dgRecibos.Columns("ISR").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Me.dgRecibos.Columns("TotalIncapacidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Me.dgRecibos.Columns("TotalHorasExtra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    Me.dgRecibos.Columns("TotalOtroPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                    Me.dgRecibos.Columns("Folio").Width = 50
                    Me.dgRecibos.Columns("Serie").Width = 50
                    Me.dgRecibos.Columns("Neto").Width = 65
                    Me.dgRecibos.Columns("TotalPercepciones").Width = 65
                    Me.dgRecibos.Columns("TotalDeducciones").Width = 65
                    Me.dgRecibos.Columns("ISR").Width = 65
                    Me.dgRecibos.Columns("TotalIncapacidad").Width = 65
                    Me.dgRecibos.Columns("TotalOtroPago").Width = 65
                    Me.dgRecibos.Columns("TotalHorasExtra").Width = 65
                    Me.dgRecibos.Columns("NombreEmpleado").Width = 300
                    Me.dgRecibos.Columns("NumeroEmpleado").Width = 40

                    Me.dgRecibos.ClearSelection()

                    ' Limpia
                    strSQL = Nothing

                Catch ex As Exception
                    ClassDatos.datos.ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
                Finally
                    ' Restores the hand cursor whether the search succeeded or failed.
                    Me.btnBuscar.Cursor = Cursors.Hand
                End Try
            End Using
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImprimir.Click
        ' fInicial and fFinal are set at the start of the last search, even one whose query then
        ' failed, so they may differ from what the boxes show now.
        If txtFechaInicialPago.Text <> "  /  /" AndAlso Not String.IsNullOrEmpty(fInicial) AndAlso Not String.IsNullOrEmpty(fFinal) Then
            Dim frm As New frmImprimirReporteNominaFechaPago(fInicial, fFinal)
            frm.StartPosition = FormStartPosition.CenterScreen
            frm.ShowDialog()
            frm.Dispose()

            frm = Nothing
            GC.Collect()
        End If

    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgRecibos.CellContentClick
        ' Only clicks in the first column of a data row act; RowIndex is -1 for the header.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            ' sender is used late-bound as the grid; Convert.ToString turns a null cell into an
            ' empty string.
            Dim pathPDF As String = Convert.ToString(sender.Rows(e.RowIndex).Cells("RutaXML").Value)
            ' Only the extension changes. For example, C:\R\A1.xml becomes C:\R\A1.pdf.
            pathPDF = System.IO.Path.ChangeExtension(pathPDF, "pdf")
            ' A missing file means the receipt has not been printed yet, which is what the message
            ' asks the user to do.
            If System.IO.File.Exists(pathPDF) Then
                System.Diagnostics.Process.Start(pathPDF)
            Else
                ShowErrorMessage("Imprima el recibo de nómina para generar el archivo pdf.", ModuleGenerales.DatosEmpresa.Nombre)
            End If
        End If
    End Sub

    Private Sub txtFechaInicial_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFechaInicialPago.Leave, txtFechaFinalPago.Leave
        ' The trimmed empty mask is "/  /", so an untouched box skips validation but still reaches
        ' the range check below.
        If sender.Text.Trim <> "/  /" Then
            Try
                Dim strFecha As Date
                ' With spaces removed, a fully typed date is 2 + 1 + 2 + 1 + 4 = 10 characters;
                ' assigning the text to a Date then throws if it is not a real date, which the
                ' Catch reports.
                If sender.Text.Trim.Replace(" ", "").Length = 10 Then
                    strFecha = sender.Text
                Else
                    ShowErrorMessage("Formato de fecha no válido.", ModuleGenerales.DatosEmpresa.Nombre)
                    ' Focus goes back to the bad box so the user corrects it before moving on.
                    sender.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                ShowErrorMessage("Formato de fecha no válido.", ModuleGenerales.DatosEmpresa.Nombre)
                sender.Focus()
                Exit Sub
            End Try

        End If

        If txtFechaInicialPago.Text.Trim <> "/  /" And txtFechaFinalPago.Text.Trim <> "/  /" AndAlso IsDate(txtFechaInicialPago.Text) AndAlso IsDate(txtFechaFinalPago.Text) Then
            Dim Total As Integer = 0
            ' Counting both ends, equal dates give 0 + 1 = 1 day, and a final date one day before
            ' the initial gives -1 + 1 = 0, which fails the check below.
            Total = DateDiff(DateInterval.Day, CDate(txtFechaInicialPago.Text), CDate(txtFechaFinalPago.Text)) + 1
            If Total < 1 Then
                ShowErrorMessage("La fecha inicial no puede ser posterior a la fecha final.", ModuleGenerales.DatosEmpresa.Nombre)
                Exit Sub
            End If
            ' A valid range triggers the search at once, so leaving either box can reload the
            ' grid.
            btnBuscar.PerformClick()
        End If
    End Sub

    Private Sub txtFechaInicialPago_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtFechaInicialPago.Enter, txtFechaFinalPago.Enter
        ' Both boxes share this handler; the name decides which one gets its whole text selected
        ' so typing replaces it.
        Dim Ctrl As MaskedTextBox = CType(sender, MaskedTextBox)
        If Ctrl.Name = "txtFechaFinalPago" Then
            txtFechaFinalPago.Focus()
            txtFechaFinalPago.SelectAll()
        End If
        If Ctrl.Name = "txtFechaInicialPago" Then
            txtFechaInicialPago.Focus()
            txtFechaInicialPago.SelectAll()
        End If
    End Sub
End Class
