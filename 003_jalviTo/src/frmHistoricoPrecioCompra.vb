' Shows one product's purchase price history in a grid. The constructor styles the form and stores
' the product id. On load, the form runs a stored procedure with that id, binds the result and
' formats its columns. The export button passes the grid to ExportToXML, and the button is enabled
' only by the user's permission.
Imports ClassDatos.datos
Imports System.Text

Public Class frmHistoricoPrecioCompra

    ''' <summary>
    ''' Product id from the constructor, which the Load handler puts into the query.
    ''' </summary>
    Dim ld_idProd As String

    
    Public Sub New(ByVal idProd As String)

        ' Llamada necesaria para el Diseñador.
        MyBase.New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' Inicializar después de la llamada a InitializeComponent().
        InitializeComponent()
        ' Stored before the form is shown, so Load always has the id.
        ld_idProd = idProd
    End Sub

    Private Sub btnCerrar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgHistorico)
    End Sub

    Private Sub frmHistoricoPrecioCompra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Export is enabled only when the user's ExportarExcel flag is true.
        btnExport.Enabled = DatosUsuario.ExportarExcel

        Using conn As New SqlClient.SqlConnection(StringConection)
            Try

                Dim sql As New StringBuilder
                sql.Append("EXEC SPHistoricoPrecioCompra '")
                ' Single quotes are doubled, so an id of A'B is sent as 'A''B' inside the string
                ' literal.
                sql.Append(Replace(ld_idProd, "'", "''"))
                sql.Append("'")

                dgHistorico.DataSource = LoadDataSet(sql.ToString, conn)
                ' Columns are looked up by name, so the procedure's result must contain every
                ' column named below.
                dgHistorico.Columns("CostoSinImpuestos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgHistorico.Columns("Impuestos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgHistorico.Columns("CostoConImpuestos").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgHistorico.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                ' "c" shows currency and "d" shows a short date, both in the current culture.
                dgHistorico.Columns("CostoSinImpuestos").DefaultCellStyle.Format = "c"
                dgHistorico.Columns("Impuestos").DefaultCellStyle.Format = "c"
                dgHistorico.Columns("CostoConImpuestos").DefaultCellStyle.Format = "c"
                dgHistorico.Columns("Fecha").DefaultCellStyle.Format = "d"

                dgHistorico.Columns("Proveedor").Width = 250
                dgHistorico.Columns("CostoSinImpuestos").HeaderText = "Costo S/imp"
                dgHistorico.Columns("CostoConImpuestos").HeaderText = "Costo C/imp"
                dgHistorico.ClearSelection()
                sql = Nothing
            Catch ex As Exception
                ' A failure in the connection, the query or any column lookup is reported here,
                ' with the company name as the title.
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally

            End Try
        End Using
    End Sub
End Class
