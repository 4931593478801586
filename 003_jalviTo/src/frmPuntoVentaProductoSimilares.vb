' Shows the products recorded as similar to one product so the user can pick one to hand back to
' the point-of-sale form. The constructor keeps the parent form and the product id and name. Load
' fills the header, maps three text boxes to ProductoSimilar columns and runs the search. The
' search joins ProductoSimilar with Productos on the child id to fill the grid. Agregar writes the
' chosen child id to the parent's idProductoSimilar and closes.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos.datos

Public Class frmPuntoVentaProductoSimilares

#Region "Variables privadas"

    Dim vFormPadre As frmPuntodeVenta
    Dim vidProducto As Integer
    Dim vProducto As String

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty

    ''' <summary>
    ''' Keyed by control name; each value holds the column name followed by two code strings.
    ''' </summary>
    Protected hsFields As Dictionary(Of String, String()) = New Dictionary(Of String, String())
#End Region

#Region "Constructor"

    Public Sub New(ByVal FormPadre As frmPuntodeVenta, ByVal idProducto As Integer, ByVal Producto As String)
            Me.Shape = New Telerik.WinControls.RoundRectShape(12)
            Me.BorderColor = Color.Gray
            Me.BorderWidth = 2

            vidProducto = idProducto
            vProducto = Producto
            vFormPadre = FormPadre

            InitializeComponent()

            ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
#End Region

#Region "Metodos"
#End Region

    Private Sub frmAjusteExistencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtidProducto.Text = vidProducto
        lblProductoOriginal.Text = vProducto

        strTableName = "ProductoSimilar"
        hsFields.Add(txtidProductoSimilar.Name, {"idProductoSimilar", "KA", "V"})
        hsFields.Add(txtidProducto.Name, {"idProducto", "M", "V"})
        hsFields.Add(txtidProductoSimilarHijo.Name, {"idProductoSimilarHijo", "M", "V"})

        ' Runs the search at once so the grid is filled when the dialog first appears.
        btnBuscar.PerformClick()
    End Sub

#Region "Busquedas"

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using bd As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim sbSQLcommand = New StringBuilder
                sbSQLcommand.Append("SELECT PP.idProductoSimilar ,PP.idProducto ,PP.idProductoSimilarHijo, ")
                ' Uses PrecioConIVA when it is not null, otherwise adds tax only when AplicaIVA is
                ' 1, using the rate from dbo.fnIvaVigente divided by 100; e.g. Precio 100 with a
                ' rate of 16 gives 116, and with AplicaIVA 0 gives 100.
                sbSQLcommand.Append("P.Identificador,P.Producto, isnull(P.PrecioConIVA,P.Precio + (P.AplicaIVA * P.Precio * (dbo.fnIvaVigente(P.idEmpresa)/100))) as Precio, ")
                sbSQLcommand.Append("P.Existencia ")
                sbSQLcommand.Append("FROM ProductoSimilar PP with (NOLOCK)  ")
                sbSQLcommand.Append("INNER JOIN Productos P with (NOLOCK)  on P.idProducto=PP.idProductoSimilarHijo  ")
                sbSQLcommand.Append("WHERE  PP.idProducto =  ")
                sbSQLcommand.Append(vidProducto)
                sbSQLcommand.Append(" ORDER BY PP.idProductoSimilar")

                dgProductoSimilar.DataSource = LoadDataSet(sbSQLcommand.ToString, bd)

                ' These column names must match the aliases in the SELECT, or the lookup fails and
                ' the catch shows the error.
                dgProductoSimilar.Columns("idProductoSimilar").Visible = False
                dgProductoSimilar.Columns("idProducto").Visible = False
                dgProductoSimilar.Columns("idProductoSimilarHijo").Visible = False
                dgProductoSimilar.Columns("Producto").Width = 400
                dgProductoSimilar.Columns("Precio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductoSimilar.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgProductoSimilar.Columns("Precio").DefaultCellStyle.Format = "###,###,##0.0000"
                ' Leaves no row preselected, so Agregar requires the user to pick a row.
                dgProductoSimilar.ClearSelection()

                sbSQLcommand = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Restores the hand cursor even when the query fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
#End Region

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click

        ' Zero or several selected rows fall through to the error message and the dialog stays
        ' open.
        If dgProductoSimilar.SelectedRows.Count = 1 Then
            Me.Refresh()
            Dim varIndice As Integer = dgProductoSimilar.SelectedCells(1).RowIndex
            ' The hidden idProductoSimilarHijo column holds the similar product's own id, not the
            ' id of the link row.
            Dim idProductoSimilar As Integer = dgProductoSimilar.Rows(varIndice).Cells("idProductoSimilarHijo").Value

            vFormPadre.idProductoSimilar = idProductoSimilar
            Me.Close()
        Else
            ShowErrorMessage("Debe seleccionar un similar.", DatosEmpresa.Nombre)
        End If
    End Sub
End Class
