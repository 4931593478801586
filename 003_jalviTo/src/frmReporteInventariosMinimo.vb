' Shows a grid of products returned by the SPMinimo stored procedure, filtered by company, product
' type and warehouse, with columns for stock, minimum, maximum and shortfall. On load the form
' fills the two filter combos and then runs the search through the search button, so the grid is
' populated without a click. The search and print handlers both read the same two combo
' selections, so the print dialog receives the filters the grid is currently showing.
Imports System.Text
Imports ClassDatos

Public Class frmReporteInventariosMinimo
    Inherits Telerik.WinControls.UI.ShapedForm
    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteInventariosMinimo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Export is enabled only when the current user's ExportarExcel flag is true.
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillAlmacenes(cbAlmacen)
        Call FillTipoProducto(Me.cbFamilia)
        ' The combos are filled first, so PerformClick builds its query from their initial
        ' selections.
        Call btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgMinimo)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim idTipoProducto As String = cbFamilia.SelectedValue

        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim cmd As New StringBuilder
                ' Each selected value is appended as text right after its parameter name, so a
                ' type id of 3 produces "@idTipoProducto = 3" in the statement.
                cmd.Append("EXEC SPMinimo ")
                cmd.Append("@idEmpresa = ") : cmd.Append(DatosEmpresa.idEmpresa)
                cmd.Append(",@idTipoProducto = ") : cmd.Append(idTipoProducto)
                cmd.Append(",@idAlmacen = ") : cmd.Append(cbAlmacen.SelectedValue)

                dgMinimo.DataSource = datos.LoadDataSet(cmd.ToString, cnn)
                ' Indexing a column the result lacks throws, and the Catch turns that into an
                ' error message. Only Logotipo is checked first, so its absence is tolerated.
                dgMinimo.Columns("idProducto").Visible = False
                dgMinimo.Columns("idEmpresa").Visible = False
                If dgMinimo.Columns.Contains("Logotipo") Then dgMinimo.Columns("Logotipo").Visible = False
                dgMinimo.Columns("EmisorNombre").Visible = False

                ' The pattern groups thousands and keeps five decimals, so 1234.5 shows as
                ' 1,234.50000.
                dgMinimo.Columns("Existencia").DefaultCellStyle.Format = "###,###,##0.00000"
                dgMinimo.Columns("Minimo").DefaultCellStyle.Format = "###,###,##0.00000"
                dgMinimo.Columns("Maximo").DefaultCellStyle.Format = "###,###,##0.00000"
                dgMinimo.Columns("Faltante").DefaultCellStyle.Format = "###,###,##0.00000"
                dgMinimo.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgMinimo.Columns("Minimo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgMinimo.Columns("Maximo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgMinimo.Columns("Faltante").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgMinimo.Columns("Existencia").Width = 100
                dgMinimo.Columns("Minimo").Width = 80
                dgMinimo.Columns("Maximo").Width = 80
                dgMinimo.Columns("Faltante").Width = 80
                dgMinimo.Columns("Producto").Width = 300
                dgMinimo.Columns("Almacen").Width = 300

                ' Clears the selection the grid applies after binding, so no row appears
                ' highlighted.
                dgMinimo.ClearSelection()
                cmd = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block restores the hand cursor whether the query succeeds or fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim idTipoProducto As String
        idTipoProducto = cbFamilia.SelectedValue
        Dim frm As frmImprimirReporteInventariosMinimo = New frmImprimirReporteInventariosMinimo(idTipoProducto, cbAlmacen.SelectedValue)
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
        ' The form is disposed explicitly because a form shown with ShowDialog is not disposed
        ' when it closes.
        frm.Dispose()
        frm = Nothing
        GC.Collect()
    End Sub

End Class
