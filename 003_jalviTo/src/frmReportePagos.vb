' Lists payments for a date range and document type in a grid, loaded from a stored procedure,
' with a total of the selected rows, export, printing and per-row purchase printing. Each search
' stores its dates and type in fields, which the print handler later passes on, so printing
' follows the last search rather than the current pickers. Loading the form fills the type list,
' sets a one-month range and runs the search once. The checkbox column is editable only while its
' cell is active, and each change is written straight to Pagos.
Imports System.Text
Imports ClassDatos

Public Class frmReportePagos
    ''' <summary>
    ''' ISO dates and document type set at the start of each search and reused by the print handler.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Private TipoDoc As String

    Sub New()

        ' A 12-pixel radius rounds the corners; shape and border are set before
        ' InitializeComponent.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export is available only when the user's profile allows it.
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel
        ' Must run before PerformClick, because the search reads the combo's SelectedValue.
        FillTipoDocumento(cbTipoDocumento)
        ' Default range is the last month, e.g. opened on 15 May it covers 15 April to 15 May.
        Me.dtpFechaInicial.Value = Now.AddMonths(-1)
        Me.dtpFechaFinal.Value = Now
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgPagos)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        ' Using closes the connection even when the query throws.
        Using CnPagos As New SqlClient.SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                TipoDoc = cbTipoDocumento.SelectedValue.ToString()
                Dim squeryClientesSaldo As New StringBuilder
                squeryClientesSaldo.Append("EXEC SPPagos ")
                ' Quotes are doubled, so O'Neil becomes O''Neil inside the SQL literal; idEmpresa
                ' is appended without quotes as a number.
                squeryClientesSaldo.Append("@FechaInicial = '").Append(fInicial.Replace("'", "''")).Append("' ")
                squeryClientesSaldo.Append(",@FechaFinal = '").Append(fFinal.Replace("'", "''")).Append("' ")
                squeryClientesSaldo.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                squeryClientesSaldo.Append(",@idTipoDocumento = '").Append(TipoDoc.Replace("'", "''")).Append("' ")

                ' The column settings below need these names in the result set; a missing one
                ' throws, and the Catch shows its message.
                dgPagos.DataSource = datos.LoadDataSet(squeryClientesSaldo.ToString(), CnPagos)
                dgPagos.Columns("EmisorNombre").Visible = False
                dgPagos.Columns("idCompra").Visible = False
                dgPagos.Columns("FechaInicial").Visible = False
                dgPagos.Columns("FechaFinal").Visible = False
                dgPagos.Columns("RFC").Visible = False
                dgPagos.Columns("idPago").Visible = False
                ' The verification column is hidden for users whose VerificarCobrosPagos is 0.
                If DatosUsuario.VerificarCobrosPagos = 0 Then
                    dgPagos.Columns("Verificado").Visible = False
                End If
                dgPagos.Columns("ControlObra").Visible = False
                If ContaConfiguracion.ControlObras = "0" Then dgPagos.Columns("Obra").Visible = False

                dgPagos.Columns("Cantidad").DefaultCellStyle.Format = "c"
                dgPagos.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgPagos.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgPagos.Columns("FechaPago").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgPagos.Columns("Nombre").Width = 300
                dgPagos.Columns("Folio").Width = 50
                dgPagos.Columns("NumeroDocumento").Width = 150
                dgPagos.ClearSelection()
                squeryClientesSaldo = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success and failure alike, so the wait cursor never stays.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Uses the values of the last search, not whatever the pickers show now.
        Dim frmReporte As New frmImprimirReportePagos(fInicial, fFinal, TipoDoc)
        frmReporte.StartPosition = FormStartPosition.CenterScreen
        frmReporte.ShowDialog()
        ' ShowDialog does not dispose the form on close, so it is disposed here.
        frmReporte.Dispose()
        frmReporte = Nothing
        GC.Collect()
    End Sub

    Private Sub dgPagos_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPagos.SelectionChanged
        Dim total As Double
        For Each fila As DataGridViewRow In dgPagos.SelectedRows
            ' Example: selected rows of 100 and 250.5 give 350.5, shown in the current culture's
            ' currency format.
            total += fila.Cells("Cantidad").Value
        Next
        Me.txtTotal.Text = Format(total, "c")
    End Sub

    Private Sub dgPagos_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPagos.CellContentClick
        ' Only the first column reacts, and the header row (index -1) is ignored.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Dim Fila As Integer = e.RowIndex
            Dim folio As String = Convert.ToString(sender.Rows(Fila).Cells("Folio").Value)
            Dim idCompra As String = Convert.ToString(sender.Rows(Fila).Cells("idCompra").Value)
            ' Kept as text and converted with CDate below to pick the month folder.
            Dim Fecha As String = sender.Rows(Fila).Cells("Fecha").Value
            Dim RFC As String = Convert.ToString(sender.Rows(Fila).Cells("RFC").Value)
            If Not String.IsNullOrEmpty(idCompra) Then
                Dim MesActual As String = fnMesActual(CDate(Fecha))
                ' The month folder is created on first use so the PDF can be saved there.
                If Not System.IO.Directory.Exists(RutaAplicacion & "Compras\" & MesActual) Then
                    System.IO.Directory.CreateDirectory(RutaAplicacion & "Compras\" & MesActual)
                End If
                ' Example: RFC ABC and folio 12 give Compras\<month>\ABC_12.pdf under the
                ' application path.
                Dim Archivo As String = (RutaAplicacion & "Compras\" & MesActual & "\" & RFC & "_" & folio & ".pdf")
                Dim Form As New frmImprimirCompra(CInt(idCompra), Archivo)
                Form.StartPosition = FormStartPosition.CenterScreen
                Form.ShowDialog()
                Form.Dispose()
                Form = Nothing
                GC.Collect()
            Else
                ' Rows with no idCompra have no purchase to print.
                datos.ShowErrorMessage("Debe seleccionar una compra.", DatosEmpresa.Nombre)
            End If
        End If
    End Sub

    Private Sub dgPagos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPagos.CellClick
        ' The grid becomes editable only while a Verificado cell is active; CellLeave makes it
        ' read-only again.
        If dgPagos.Columns(e.ColumnIndex).Name = "Verificado" Then
            If Not e.RowIndex < 0 Then
                dgPagos.ReadOnly = False
            End If
        End If
    End Sub

    Private Sub dgPagos_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPagos.CellLeave
        If dgPagos.Columns(e.ColumnIndex).Name = "Verificado" Then
            If Not e.RowIndex < 0 Then
                dgPagos.ReadOnly = True
            End If
        End If
    End Sub

    Private Sub dgPagos_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgPagos.CurrentCellDirtyStateChanged
        ' The column at index 1 is treated as the checkbox cell.
        If dgPagos.CurrentCellAddress.X = 1 Then
            Dim cb As DataGridViewCheckBoxCell = CType(Me.dgPagos.CurrentRow.Cells(1), DataGridViewCheckBoxCell)
            If dgPagos.IsCurrentCellDirty Then
                ' Committing at once puts the new check state into cb.Value before it is read;
                ' otherwise the old value would be saved.
                Me.dgPagos.CommitEdit(DataGridViewDataErrorContexts.Commit)
                Dim idCompraPago As Integer = CInt(Me.dgPagos.CurrentRow.Cells("idPago").Value)
                Dim Verificado As Integer = CInt(cb.Value)
                ' CInt(True) is -1 in VB, so a checked box stores 1 and an unchecked one stores 0.
                If Verificado = -1 Then
                    EjecutarQuerySinResultados("Update Pagos set Verificado =1 Where idPago =" & idCompraPago)
                ElseIf Verificado = 0 Then
                    EjecutarQuerySinResultados("Update Pagos set Verificado =0 Where idPago =" & idCompraPago)
                End If
            End If
        End If
    End Sub


End Class
