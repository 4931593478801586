Imports ClassDatos.datos

''' <summary>
''' Raises (or lowers) by a percentage one price list of every active product of a family and
''' subfamily, or of all of them. The grid shows the products with their price before and after;
''' applying writes the new prices (the public price also moves its price with taxes).
''' </summary>
Public Class frmActualizacionMasivaPrecios
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmActualizacionMasivaPrecios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTipoProducto(cbFamilia)
        FillListaPrecios(cbListaPrecios)
    End Sub

    Private Sub cbFamilia_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFamilia.SelectedIndexChanged
        FillTipoProductoDetalle(cbSubFamilia, CStr(cbFamilia.SelectedValue))
    End Sub

    ''' <summary>idPrecio 0 is the public price (Precio); n is the column Precio(n+1).</summary>
    Private Function fnColumnaPrecio() As String
        Dim n As Integer = CInt(Val(CStr(cbListaPrecios.SelectedValue)))
        Return If(n = 0, "Precio", "Precio" & (n + 1))
    End Function

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Try
            Dim Columna As String = fnColumnaPrecio()
            Dim t As DataTable = fnConsultaINV("SELECT idProducto, Identificador, Producto, ISNULL(" & Columna & ",0) AS PrecioActual, ROUND(ISNULL(" & Columna & ",0) * (1 + @Porcentaje / 100.0), 2) AS PrecioNuevo FROM Productos " &
                "WHERE idEmpresa = @idEmpresa AND ISNULL(Estatus,'A') = 'A' AND (@idFamilia = 0 OR idTipoProducto = @idFamilia) AND (@idSubFamilia = 0 OR idTipoProductoDetalle = @idSubFamilia) ORDER BY Producto",
                "@Porcentaje", Val(txtPorcentaje.Text), "@idEmpresa", DatosEmpresa.idEmpresa, "@idFamilia", CInt(Val(CStr(cbFamilia.SelectedValue))), "@idSubFamilia", CInt(Val(CStr(cbSubFamilia.SelectedValue))))
            dgProductos.DataSource = t
            dgProductos.Columns("idProducto").Visible = False
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Val(txtPorcentaje.Text) = 0 Then
            ShowErrorMessage("Capture el porcentaje.", DatosEmpresa.Nombre)
            txtPorcentaje.Focus()
            Exit Sub
        End If
        btnBuscar.PerformClick()
        Dim t As DataTable = TryCast(dgProductos.DataSource, DataTable)
        If t Is Nothing OrElse t.Rows.Count = 0 Then Exit Sub
        If MessageBox.Show("¿Actualizar " & t.Rows.Count & " precios?", DatosEmpresa.Nombre, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Dim Columna As String = fnColumnaPrecio()
        Dim Factor As Double = 1 + Val(txtPorcentaje.Text) / 100
        For Each r As DataRow In t.Rows
            fnEjecutaINV("UPDATE Productos SET " & Columna & " = @Precio" & If(Columna = "Precio", ", PrecioConIVA = ROUND(ISNULL(PrecioConIVA,0) * @Factor, 2)", "") & " WHERE idProducto = @id",
                         "@Precio", r("PrecioNuevo"), "@Factor", Factor, "@id", r("idProducto"))
        Next
        ShowMessage("Precios actualizados: " & t.Rows.Count, DatosEmpresa.Nombre)
        txtPorcentaje.Text = "0"
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
