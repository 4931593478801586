Imports ClassDatos.datos

''' <summary>
''' Copies this company's prices to a branch (another company of the database): every product of
''' the branch whose Identificador this company also has gets its public, wholesale and twenty list
''' prices. The grid shows the products with both prices before applying.
''' </summary>
Public Class frmActualizacionPreciosSucursales
    Inherits Telerik.WinControls.UI.ShapedForm

    Private Shared ReadOnly Columnas() As String = {"Precio", "PrecioConIVA", "PrecioMayorista", "Precio1", "Precio2", "Precio3", "Precio4", "Precio5", "Precio6", "Precio7", "Precio8", "Precio9", "Precio10",
        "Precio11", "Precio12", "Precio13", "Precio14", "Precio15", "Precio16", "Precio17", "Precio18", "Precio19", "Precio20"}

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmActualizacionPreciosSucursales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillEmpresas(cbSucursal)
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Try
            dgProductos.DataSource = fnConsultaINV("SELECT O.idProducto AS idOrigen, D.idProducto AS idDestino, O.Identificador, O.Producto, ISNULL(O.Precio,0) AS Precio, ISNULL(D.Precio,0) AS PrecioSucursal " &
                "FROM Productos O INNER JOIN Productos D ON D.Identificador = O.Identificador AND D.idEmpresa = @idSucursal WHERE O.idEmpresa = @idEmpresa AND ISNULL(O.Estatus,'A') = 'A' ORDER BY O.Producto",
                "@idSucursal", CInt(Val(CStr(cbSucursal.SelectedValue))), "@idEmpresa", DatosEmpresa.idEmpresa)
            dgProductos.Columns("idOrigen").Visible = False
            dgProductos.Columns("idDestino").Visible = False
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Dim idSucursal As Integer = CInt(Val(CStr(cbSucursal.SelectedValue)))
        If idSucursal = 0 Or idSucursal = CInt(DatosEmpresa.idEmpresa) Then
            ShowErrorMessage("Seleccione otra sucursal.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        btnBuscar.PerformClick()
        Dim t As DataTable = TryCast(dgProductos.DataSource, DataTable)
        If t Is Nothing OrElse t.Rows.Count = 0 Then
            ShowErrorMessage("La sucursal no tiene productos en común.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim Asignaciones As String = String.Join(", ", Columnas.Select(Function(c) c & " = @" & c))
        For Each r As DataRow In t.Rows
            Dim Origen As DataRow = fnConsultaINV("SELECT * FROM Productos WHERE idProducto = @id", "@id", r("idOrigen")).Rows(0)
            Dim p As New List(Of Object) From {"@id", r("idDestino")}
            For Each c As String In Columnas
                p.Add("@" & c)
                p.Add(Origen(c))
            Next
            fnEjecutaINV("UPDATE Productos SET " & Asignaciones & " WHERE idProducto = @id", p.ToArray)
        Next
        ShowMessage("Precios actualizados en la sucursal: " & t.Rows.Count, DatosEmpresa.Nombre)
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
