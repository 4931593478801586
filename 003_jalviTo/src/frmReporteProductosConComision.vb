' Lists the products that carry a commission for the product family picked in cbFamilia, by
' running the SPProductosConComision procedure and binding its result to dgFacturas. On load the
' form fills the family list and enables export only when the user's rights allow it. A search
' builds the EXEC text, binds the result, then formats the columns by name. fidTipoProducto holds
' the selected family and is read again from the combo before both search and print. Printing
' passes that id to a separate dialog form, while export uses the grid as the last search left it.
Imports ClassDatos

Public Class frmReporteProductosConComision
    ''' <summary>
    ''' The family id as text, set from cbFamilia.SelectedValue at the start of each search or
    ''' print, so neither relies on a pick from an earlier click.
    ''' </summary>
    Private fidTipoProducto As String

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    '*** evento load del formulario
    Private Sub frmReporteVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export stays disabled unless the user's ExportarExcel flag is true.
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillTipoProducto(cbFamilia)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        ' The connection lasts for one search and is disposed when the Using block ends, even
        ' after an error.
        Using Conection As New SqlClient.SqlConnection(StringConection)
            Dim Sql As System.Text.StringBuilder

            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                fidTipoProducto = CStr(cbFamilia.SelectedValue)

                Sql = New System.Text.StringBuilder
                Sql.Append("EXEC SPProductosConComision ")
                ' Single quotes in the id are doubled so the value remains one SQL string literal,
                ' for example O'X becomes 'O''X'.
                Sql.Append("@idTipoProducto = '" & Replace(fidTipoProducto, "'", "''") & "'")
                Sql.Append(",@idEmpresa = " & DatosEmpresa.idEmpresa)


                Me.dgFacturas.DataSource = datos.LoadDataSet(Sql.ToString, Conection)
                ' Column names must match the stored procedure's result set; a missing column
                ' throws and is reported by the Catch below. The procedure returns "utilidad" in lower
                ' case, and Mono's column lookup heeds case.
                Me.dgFacturas.Columns("PorcentajeComision").HeaderText = "% Comisión"
                Me.dgFacturas.Columns("utilidad").HeaderText = "Utilidad"
                '*** Formateo de las columnas
                Me.dgFacturas.Columns("Costo").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("Precio").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("PrecioVenta").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("utilidad").DefaultCellStyle.Format = "c"
                Me.dgFacturas.Columns("ImporteComision").DefaultCellStyle.Format = "c"

                '*** Alineacion de las columnas
                Me.dgFacturas.Columns("Costo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("Precio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("PrecioVenta").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("utilidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("ImporteComision").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("PorcentajeComision").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgFacturas.Columns("Familia").Width = 120
                Me.dgFacturas.Columns("Producto").Width = 150
                ' Clearing the selection leaves no row highlighted after the rebind.
                Me.dgFacturas.ClearSelection()

                Sql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The hand cursor comes back whether the load succeeded or failed.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
    '*** Boton cerrar
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        fidTipoProducto = CStr(cbFamilia.SelectedValue)
        Dim ReporteMensual As New frmImprimirReporteProductosConComision(fidTipoProducto)

        ReporteMensual.StartPosition = FormStartPosition.CenterScreen
        ReporteMensual.ShowDialog()
        ' The form is disposed here because ShowDialog does not dispose a form when it closes.
        ReporteMensual.Dispose()
        ReporteMensual = Nothing
        GC.Collect()
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ExportToXML(Me.dgFacturas)
    End Sub
End Class
