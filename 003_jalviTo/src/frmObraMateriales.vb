Imports ClassDatos.datos

''' <summary>
''' Materials delivered to one works (table ObraMateriales): a product found by its code is added
''' with quantity and price and leaves the stock; Devolución opens the returns of the chosen
''' material. On closing, the works row it was opened from shows the new materials total.
''' </summary>
Public Class frmObraMateriales
    Dim ld_NumFila As Integer
    Dim ld_idObra, ld_Encabezado As String
    Dim ld_idProducto As String = ""

    Public Sub New(ByVal NumFila As Integer, ByVal idObra As String, ByVal Encabezado As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        ld_NumFila = NumFila
        ld_idObra = idObra
        ld_Encabezado = Encabezado
    End Sub

    Private Sub frmObraMateriales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblObra.Text = "Materiales de la obra: " & ld_Encabezado
        Buscar()
    End Sub

    Private Sub Buscar()
        dgMateriales.DataSource = fnConsultaINV("SELECT OM.idObraMateriales, OM.idProducto, P.Identificador, P.Producto, OM.Cantidad, OM.Precio, OM.Cantidad * OM.Precio AS Importe, " &
            "ISNULL((SELECT SUM(D.Cantidad) FROM OelleNixlucion D WHERE D.idObraMateriales = OM.idObraMateriales), 0) AS Devuelto " &
            "FROM ObraMateriales OM INNER JOIN Productos P ON P.idProducto = OM.idProducto WHERE OM.idObra = @idObra ORDER BY OM.idObraMateriales", "@idObra", CInt(ld_idObra))
        dgMateriales.Columns("idObraMateriales").Visible = False
        dgMateriales.Columns("idProducto").Visible = False
        dgMateriales.Columns("Precio").DefaultCellStyle.Format = "c"
        dgMateriales.Columns("Importe").DefaultCellStyle.Format = "c"
    End Sub

    Private Sub txtIdentificador_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIdentificador.Leave
        Dim t As DataTable = fnConsultaINV("SELECT idProducto, Producto, Precio FROM Productos WHERE Identificador = @Identificador AND idEmpresa = @idEmpresa",
                                           "@Identificador", txtIdentificador.Text.Trim, "@idEmpresa", DatosEmpresa.idEmpresa)
        ld_idProducto = ""
        lblNombreProducto.Text = ""
        If t.Rows.Count > 0 Then
            ld_idProducto = t.Rows(0)("idProducto").ToString
            lblNombreProducto.Text = t.Rows(0)("Producto").ToString
            txtPrecio.Text = Val(t.Rows(0)("Precio").ToString).ToString
        End If
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        txtIdentificador_Leave(sender, e)
        If ld_idProducto = "" Then
            ShowErrorMessage("El producto no existe.", DatosEmpresa.Nombre)
        ElseIf Not IsNumeric(txtCantidad.Text) OrElse CDbl(txtCantidad.Text) <= 0 OrElse Not IsNumeric(txtPrecio.Text) Then
            ShowErrorMessage("Capture la cantidad y el precio.", DatosEmpresa.Nombre)
        Else
            Try
                fnEjecutaINV("INSERT INTO ObraMateriales (idProducto, Precio, idObra, Cantidad) VALUES (@idProducto, @Precio, @idObra, @Cantidad); EXEC SPActualizaExistencias @idProducto, @Cantidad, -1, @Precio",
                             "@idProducto", CInt(ld_idProducto), "@Precio", CDec(txtPrecio.Text), "@idObra", CInt(ld_idObra), "@Cantidad", CDec(txtCantidad.Text))
                txtIdentificador.Text = ""
                txtCantidad.Text = ""
                txtPrecio.Text = ""
                lblNombreProducto.Text = ""
                ld_idProducto = ""
                Buscar()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End If
    End Sub

    Private Sub btnDevolucion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDevolucion.Click
        If dgMateriales.CurrentRow Is Nothing Then
            ShowErrorMessage("Debe seleccionar el material.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim r As DataGridViewRow = dgMateriales.CurrentRow
        vObraDevuelto = r.Cells("Devuelto").Value.ToString
        Dim f As New frmOelleNixlucion(r.Index.ToString, r.Cells("idObraMateriales").Value.ToString, r.Cells("Producto").Value.ToString,
                                       r.Cells("idProducto").Value.ToString, CDbl(r.Cells("Cantidad").Value))
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        r.Cells("Devuelto").Value = vObraDevuelto
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmObraMateriales_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Dim f As frmObra = fnFormaAbierta(Of frmObra)()
        If f IsNot Nothing AndAlso ld_NumFila < f.dgObra.Rows.Count AndAlso f.dgObra.Columns.Contains("Acumulado") Then
            f.dgObra.Rows(ld_NumFila).Cells("Acumulado").Value = fnEjecutaINV("SELECT dbo.fnObraMateriales(@idObra)", "@idObra", CInt(ld_idObra))
        End If
    End Sub
End Class
