' Shows the wholesale price history of one product in a grid. The constructor stores the product
' id, and the Load handler passes it to a stored procedure, binds the result to the grid, then
' hides id columns and formats price and date columns. The export button sends the grid's contents
' to ExportToXML and is enabled only by the user's export flag. Any failure while loading or
' formatting is shown as a message rather than thrown.
Imports ClassDatos.datos
Imports System.Text
Imports System.Data.SqlClient
Imports Telerik.WinControls
Public Class frmHistoricoPrecioMayoreo

    Private ld_idProd As String

    Public Sub New(idProd As String)
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        ' Kept for the Load handler, which is the only place it is read.
        ld_idProd = idProd
    End Sub

    Private Sub btnCerrar_Click_1(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        Call ExportToXML(dgHistorico)
    End Sub

    Private Sub frmHistoricoPrecioCompra_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        Using c As New SqlConnection(StringConection)

            Try
                Dim str As New System.Text.StringBuilder
                str.Append("EXEC SPHistoricoPrecioMayoreo ")
                ' A Nothing id becomes an empty string, and single quotes are doubled so the id
                ' stays one literal, e.g. O'Neil becomes 'O''Neil'.
                str.Append("'" & If(ld_idProd, "").Replace("'", "''") & "'")

                dgHistorico.DataSource = LoadDataSet(str.ToString(), c)

                ' These names must match the procedure's result columns; a missing one throws here
                ' and lands in the Catch.
                Me.dgHistorico.Columns.Item("idProductoHistoricoPrecio").Visible = False
                Me.dgHistorico.Columns.Item("idProducto").Visible = False
                Me.dgHistorico.Columns.Item("idusuario").Visible = False
                Me.dgHistorico.Columns.Item("PrecioAnterior").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgHistorico.Columns.Item("PrecioNuevo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Me.dgHistorico.Columns.Item("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                ' Always six decimals, so 12.5 shows as 12.500000.
                Me.dgHistorico.Columns.Item("PrecioAnterior").DefaultCellStyle.Format = "######.000000"
                Me.dgHistorico.Columns.Item("PrecioNuevo").DefaultCellStyle.Format = "######.000000"
                ' The "d" format shows the short date only.
                Me.dgHistorico.Columns.Item("Fecha").DefaultCellStyle.Format = "d"


                Me.dgHistorico.Columns.Item("PrecioAnterior").Width = 150
                Me.dgHistorico.Columns.Item("PrecioNuevo").Width = 150
                Me.dgHistorico.Columns.Item("Usuario").Width = 200
                Me.dgHistorico.ClearSelection()

                str = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try

        End Using
    End Sub
End Class
