' Lists the active invoices of one obra in a grid with their collected amount and balance, totals
' them, and lets the user open an invoice or edit its observations. The constructor stores the
' obra id before the form loads. Load then calls Buscar to fill dgFacturas from the database, and
' ActualizaTotal to sum the bound rows. Double-clicking a row opens a PDF beside the stored XML
' path, or falls back to frmVisualizarFactura. Clicking the clObserv column writes the edited text
' back to Facturas.DatosEnvio.
Imports System.IO
Imports ClassDatos

Public Class frmObraFacturas
    ''' <summary>
    ''' Obra id is kept as text. Buscar converts it with CLng, so a non-numeric value throws there
    ''' and is reported by its Catch.
    ''' </summary>
    Dim ld_idObra As String

    Sub New(ByVal vidObra As String)
        ' Gives the form a rounded outline with a corner radius of 12.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        ld_idObra = vidObra
        InitializeComponent()
    End Sub


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reads the grid rows, so it must run after Buscar has bound them. With no rows, all three
    ''' boxes show zero in currency format. Saldo is Total minus Cobrado, so 1000 and 400 give 600.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim ldoubleTotales As Double = 0
        Dim ldoubleCobrado As Double = 0

        For i = 0 To dgFacturas.Rows.Count - 1
            ldoubleTotales += dgFacturas.Rows(i).Cells("Total").Value
            ldoubleCobrado += dgFacturas.Rows(i).Cells("Cobrado").Value
        Next
        Me.txtTotal.Text = Format(ldoubleTotales, "c")
        Me.txtCobrado.Text = Format(ldoubleCobrado, "c")
        Me.txtSaldo.Text = Format(ldoubleTotales - ldoubleCobrado, "c")
    End Sub
    Private Sub Buscar()
        Using oConn As New SqlClient.SqlConnection(StringConection)

            Try
                Dim lcommandSQL As New Text.StringBuilder
                lcommandSQL.Append("Select F.idFactura, C.Nombre as Cliente, F.Folio, F.Fecha, F.Total, isNull(F.RutaXML,'') as RutaXML, ")
                ' isnull turns a missing result from dbo.fnFacturaTotalCobrado into 0. Saldo
                ' repeats that call, so the server computes Total minus Cobrado for each row.
                lcommandSQL.Append("isnull(dbo.fnFacturaTotalCobrado(F.idFactura),0) as Cobrado, F.Total - isnull(dbo.fnFacturaTotalCobrado(F.idFactura),0) as Saldo ,isnull(F.DatosEnvio,'') as Observaciones ")
                ' Only invoices with Estatus 'A' for this obra are listed, each joined to its
                ' client's name.
                lcommandSQL.Append("from Facturas F, Cliente C Where F.idCliente=C.idCliente and  F.Estatus ='A' And F.idObra=")
                lcommandSQL.Append(CLng(ld_idObra))
                lcommandSQL.Append(" ORDER BY F.Fecha")

                ' Columns are set up by name after binding, so these names must match the aliases
                ' in the SELECT above.
                dgFacturas.DataSource = datos.LoadDataSet(lcommandSQL.ToString, oConn)
                dgFacturas.Columns("idFactura").Visible = False
                dgFacturas.Columns("RutaXML").Visible = False
                dgFacturas.Columns("Cliente").Width = 200

                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Cobrado").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Saldo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Cobrado").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Saldo").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Fecha").DefaultCellStyle.Format = "d"

                dgFacturas.ClearSelection()
                lcommandSQL = Nothing
            Catch ex As Exception
                ' A failure in connecting, querying or setting up columns is only reported, and
                ' the grid keeps its earlier contents.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try

        End Using
    End Sub

    Private Sub dgFacturas_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentDoubleClick
        ' Header cells have negative indexes and are ignored.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Dim ldblRow As Integer = e.RowIndex
            Dim lstrRutaXML As String = sender.Rows(ldblRow).Cells("idFactura").Value
            Dim lstridFactura As String
            lstrRutaXML = sender.Rows(ldblRow).Cells("RutaXML").Value

            ' The PDF is looked for beside the XML: only the extension becomes .pdf.
            ' An empty RutaXML stays empty and falls through to the preview.
            lstrRutaXML = IO.Path.ChangeExtension(lstrRutaXML, ".pdf")
            If File.Exists(lstrRutaXML) Then
                Process.Start(lstrRutaXML)
            Else
                ' When there is no PDF, the invoice is previewed modally by its id, and the user
                ' is then told to print it to create the PDF.
                lstridFactura = sender.Rows(ldblRow).Cells("idFactura").Value
                Dim lfrm As New frmVisualizarFactura(lstridFactura) With {.StartPosition = FormStartPosition.CenterScreen}
                lfrm.ShowDialog()
                lfrm.Dispose()
                lfrm = Nothing
                GC.Collect()
                datos.ShowErrorMessage("Imprima la factura para generer el archivo pdf.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

    Private Sub frmObraFacturas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Buscar must come first, because ActualizaTotal sums the rows it binds.
        Buscar()
        ActualizaTotal()
    End Sub

    Private Sub dgFacturas_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' Only the clObserv column opens the observation editor.
        If dgFacturas.Columns(e.ColumnIndex).Name = "clObserv" Then
            If e.RowIndex >= 0 Then
                Dim lidFactura As Integer = sender.Rows(e.RowIndex).Cells("idFactura").Value
                Dim s As String = InputBox("Observaciones", "Observaciones", sender.Rows(e.RowIndex).Cells("Observaciones").Value)
                ' InputBox returns an empty string on Cancel, so both checks exit without saving.
                ' As a result, an observation cannot be cleared to empty from here.
                If (s) Is String.Empty Then
                    Exit Sub
                ElseIf s = "" Then
                    Exit Sub
                End If
                ' Text longer than 500 characters is cut to its first 499.
                If s.Length > 500 Then
                    s = s.Substring(0, 499)
                End If
                sender.Rows(e.RowIndex).Cells("Observaciones").Value = s
                ' The grid cell is updated before the database. Single quotes are doubled so the
                ' text stays inside the SQL string literal.
                EjecutarQuerySinResultados("Update Facturas set DatosEnvio= '" & s.Replace("'", "''") & "' Where idFactura=" & lidFactura)
            End If
        End If
    End Sub
End Class
