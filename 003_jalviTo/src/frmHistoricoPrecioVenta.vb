' Shows the sale-price change history of one product in a read-only grid. The constructor gives
' the form a rounded gray border and stores the product id. The Load handler later uses that id to
' run a stored procedure, binds the result to the grid, hides the key columns and formats the
' price and date columns. The Export button is enabled only when the current user's ExportarExcel
' flag is set, and it passes the grid to ExportToXML.
Imports ClassDatos.datos

Public Class frmHistoricoPrecioVenta

    Private ld_idProd As String

    Sub New(ByVal idProd As String)

        ' Llamada necesaria para el diseñador.
        MyBase.New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        InitializeComponent()

        ' The id is stored here and read only in the Load handler, so it must be set before the
        ' form is shown.
        ld_idProd = idProd

    End Sub

    Private Sub btnCerrar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgHistorico)
    End Sub

    Private Sub frmHistoricoPrecioCompra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnExport.Enabled = DatosUsuario.ExportarExcel

        Using cnn1 As New SqlClient.SqlConnection(StringConection)

            Try
                Dim sql As New Text.StringBuilder
                sql.Append("EXEC SPHistoricoPrecioVenta '")
                ' Single quotes are doubled so the id stays inside one quoted literal; for example
                ' ab'c is sent as 'ab''c'.
                sql.Append(Replace(ld_idProd, "'", "''"))
                sql.Append("'")
                dgHistorico.DataSource = LoadDataSet(sql.ToString(), cnn1)
                ' Columns are looked up by name, so a result set missing any of these names
                ' throws; the Catch then shows the message, and the grid stays bound but only
                ' partly formatted.
                dgHistorico.Columns("idProductoHistoricoPrecio").Visible = False
                dgHistorico.Columns("idProducto").Visible = False
                dgHistorico.Columns("idusuario").Visible = False
                dgHistorico.Columns("PrecioAnterior").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgHistorico.Columns("PrecioNuevo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgHistorico.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' Prices always show six decimals and no forced leading zero; for example 12.5
                ' shows as 12.500000 and 0.5 as .500000.
                dgHistorico.Columns("PrecioAnterior").DefaultCellStyle.Format = "######.000000"
                dgHistorico.Columns("PrecioNuevo").DefaultCellStyle.Format = "######.000000"
                ' "d" is the short date pattern of the current culture.
                dgHistorico.Columns("Fecha").DefaultCellStyle.Format = "d"
                dgHistorico.Columns("PrecioAnterior").Width = 150
                dgHistorico.Columns("PrecioNuevo").Width = 150
                dgHistorico.Columns("Usuario").Width = 200
                dgHistorico.ClearSelection()
                sql = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try

        End Using
    End Sub

End Class
