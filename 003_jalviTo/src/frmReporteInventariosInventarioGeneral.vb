' Shows a company's inventory in a grid, filtered by warehouse and product type, and from that
' grid exports a file, mails the exported file or opens a print form. On load the three combo
' boxes are filled, then the search runs so the grid fills at once. Export writes the DataTable
' bound to the grid. The FileXLS field links export and mail: export sets it to the generated path
' and clears it to Nothing when nothing was written, and mail only goes ahead when a file exists
' at that path, so an export must come before a mail.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos
Public Class frmReporteInventariosInventarioGeneral

    ''' <summary>
    ''' Path of the last export; Nothing after an export with no rows or one that failed; read by
    ''' btnMail_Click.
    ''' </summary>
    Private FileXLS As String
    Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a two-row list from a UNION of literal selects, so the ids 0 (letter size) and 1 (80
    ''' mm ticket) come back as a normal result set. The chosen idFormato is later passed as an
    ''' Integer to the print form. On failure a generic "Error" message is shown and the control
    ''' stays unbound.
    ''' </summary>
    Sub FillFormato(ByVal ctrlList As System.Windows.Forms.ListControl)
        Using loConn As New SqlConnection(StringConection)
            Try
                Dim lcSql As New StringBuilder("select 0 as idFormato,'Tamaño CARTA' as Formato UNION ")
                lcSql.Append("select 1 as idFormato,'Tamaño Ticket 80mm' as Formato ")
                ctrlList.DataSource = datos.LoadDataSet(lcSql.ToString, loConn)
                ctrlList.DisplayMember = "Formato"
                ctrlList.ValueMember = "idFormato"
                lcSql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using

    End Sub

    Private Sub frmReporteInventariosNegativos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The combos must be filled before PerformClick, because the search reads their
        ' SelectedValue as stored procedure parameters.
        FillAlmacenes(Me.cbAlmacen)
        FillTipoProducto(Me.cbTipoProducto)
        FillFormato(Me.cbFormato)
        ' The export button follows the user's ExportarExcel flag; mail doesn't check it but needs
        ' an exported file.
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel
        btnBuscar.PerformClick()

    End Sub

    ''' <summary>
    ''' The rows are written with DataTable.WriteXml, so the file holds XML whatever its extension.
    ''' The SaveFileDialog is never shown and only carries the given name, so the write goes
    ''' straight to that path. The cast expects the grid to be bound to a DataTable, as
    ''' btnBuscar_Click leaves it.
    ''' </summary>
    Private Sub ExportToXML(ByVal dgData As DataGridView, ByVal File As String)
        Try
            Dim lcDialog As New System.Windows.Forms.SaveFileDialog
            If dgData.RowCount > 0 Then
                lcDialog.FileName = File
                Dim lsfile As String = lcDialog.FileName
                If Not lsfile Is Nothing Then
                    CType(dgData.DataSource, DataTable).WriteXml(lsfile)
                End If
            Else
                FileXLS = Nothing
                datos.ShowMessage("No hay datos para exportar", DatosEmpresa.Nombre)
            End If
        Catch ex As Exception
            FileXLS = Nothing
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Dim lcMes As String = fnMesActual(Now)
        If Not IO.Directory.Exists(RutaAplicacion & "Inventarios\" & lcMes) Then
            IO.Directory.CreateDirectory(RutaAplicacion & "Inventarios\" & lcMes)
        End If
        ' The name is built from the RFC plus the day, month name and year, taken from the current
        ' culture, under a folder for the current month. Two exports on the same day get the same
        ' name, so the later one replaces the earlier.
        FileXLS = RutaAplicacion & "Inventarios\" & lcMes & "\" & "Inventarios" & DatosEmpresa.RFC & "_AL_" & Now.ToString("dd_MMMM_yyyy") & ".xls"
        ExportToXML(dgInventario, FileXLS)
        ' FileXLS is Nothing here when ExportToXML found no rows or failed, so the success message
        ' only follows a write.
        If FileXLS IsNot Nothing Then
            datos.ShowMessage("Archivo guardado correctamente en: " & FileXLS, DatosEmpresa.Nombre)
        End If
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Passes the same filters the grid uses, plus the format id (0 letter, 1 ticket).
        Dim loForm As New frmImprimirReporteInventariosInventarioGeneral(CStr(Me.cbTipoProducto.SelectedValue), CStr(Me.cbAlmacen.SelectedValue), CInt(Me.cbFormato.SelectedValue))
        loForm.StartPosition = FormStartPosition.CenterScreen
        loForm.ShowDialog()
        loForm.Dispose()
        loForm = Nothing
        GC.Collect()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using loConn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                ' The stored procedure must return every column named below; if one is missing,
                ' the lookup fails and the catch shows the error, leaving the grid bound but only
                ' partly formatted.
                Dim loCmd As New SqlCommand("SPInventarios", loConn)
                loCmd.CommandType = CommandType.StoredProcedure
                loCmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                loCmd.Parameters.AddWithValue("@idTipoProducto", Me.cbTipoProducto.SelectedValue)
                loCmd.Parameters.AddWithValue("@idAlmacen", Me.cbAlmacen.SelectedValue)
                Dim loTabla As New DataTable
                Using loAdapter As New SqlDataAdapter(loCmd)
                    loAdapter.Fill(loTabla)
                End Using
                dgInventario.DataSource = loTabla
                Me.dgInventario.Columns("idProducto").Visible = False
                Me.dgInventario.Columns("idEmpresa").Visible = False
                Me.dgInventario.Columns("EmisorNombre").Visible = False
                Me.dgInventario.Columns("FechaUltimaCompra").HeaderText = "Ult.Compra"
                Me.dgInventario.Columns("FechaUltimaVenta").HeaderText = "Ult.Venta"
                ' Existencia shows five decimals with group separators, so 1234.5 displays as
                ' 1,234.50000. The "c" format uses the current culture's currency and "d" its
                ' short date.
                Me.dgInventario.Columns("Existencia").DefaultCellStyle.Format = "###,###,##0.00000"
                Me.dgInventario.Columns("PrecioCosto").DefaultCellStyle.Format = "c"
                Me.dgInventario.Columns("Costo").DefaultCellStyle.Format = "c"
                Me.dgInventario.Columns("PrecioSinIVA").DefaultCellStyle.Format = "c"
                Me.dgInventario.Columns("PrecioConIVA").DefaultCellStyle.Format = "c"
                Me.dgInventario.Columns("Importe").DefaultCellStyle.Format = "c"
                Me.dgInventario.Columns("FechaUltimaCompra").DefaultCellStyle.Format = "d"
                Me.dgInventario.Columns("FechaUltimaVenta").DefaultCellStyle.Format = "d"
                Me.dgInventario.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgInventario.Columns("PrecioCosto").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgInventario.Columns("Costo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgInventario.Columns("PrecioSinIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgInventario.Columns("PrecioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgInventario.Columns("Importe").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgInventario.Columns("FechaUltimaCompra").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Me.dgInventario.Columns("FechaUltimaVenta").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                Me.dgInventario.Columns("Existencia").Width = 100
                Me.dgInventario.Columns("Producto").Width = 300
                Me.dgInventario.Columns("Almacen").Width = 300
                ' Clears the selection so no row shows as selected after rebinding.
                Me.dgInventario.ClearSelection()
                loCmd = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Done in Finally so the cursor goes back to the hand even when the query fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMail.Click
        ' File.Exists returns False for Nothing, so mailing before any export shows the error
        ' message instead of throwing.
        If IO.File.Exists(FileXLS) Then
            Dim loFormMailCotizacion As New frmMailCotizaciones(FileXLS)
            loFormMailCotizacion.StartPosition = FormStartPosition.CenterScreen
            loFormMailCotizacion.ShowDialog()
            loFormMailCotizacion.Dispose()
            loFormMailCotizacion = Nothing
            GC.Collect()
        Else
            datos.ShowErrorMessage("Archivo no existe. Debe exportar primero", DatosEmpresa.Nombre)
        End If
    End Sub
End Class
