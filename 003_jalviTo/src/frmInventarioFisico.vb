Imports ClassDatos.datos

''' <summary>
''' Physical inventory: the products of a warehouse (and family) with their stock; the quantity
''' counted is typed next to each, and applying it sets the stock to the count and logs each
''' difference as a stock adjustment.
''' </summary>
Public Class frmInventarioFisico
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmInventarioFisico_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillAlmacenes(cbAlmacen)
        FillTipoProducto(cbFamilia)
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Try
            Dim t As DataTable = fnConsultaINV("SELECT idProducto, Identificador, Producto, ISNULL(Existencia,0) AS Existencia FROM Productos " &
                "WHERE idEmpresa = @idEmpresa AND ISNULL(Estatus,'A') = 'A' AND (@idAlmacen = 0 OR idAlmacen = @idAlmacen) AND (@idFamilia = 0 OR idTipoProducto = @idFamilia) ORDER BY Producto",
                "@idEmpresa", DatosEmpresa.idEmpresa, "@idAlmacen", CInt(Val(CStr(cbAlmacen.SelectedValue))), "@idFamilia", CInt(Val(CStr(cbFamilia.SelectedValue))))
            t.Columns.Add("Conteo", GetType(String))
            dgProductos.DataSource = t
            dgProductos.Columns("idProducto").Visible = False
            For Each col As DataGridViewColumn In dgProductos.Columns
                col.ReadOnly = col.Name <> "Conteo"
            Next
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        dgProductos.EndEdit()
        Dim t As DataTable = TryCast(dgProductos.DataSource, DataTable)
        If t Is Nothing Then Exit Sub
        Dim Ajustados As Integer = 0
        For Each r As DataRow In t.Rows
            Dim Conteo As String = If(IsDBNull(r("Conteo")), "", CStr(r("Conteo")).Trim)
            If Conteo = "" Then Continue For
            If Not IsNumeric(Conteo) Then
                ShowErrorMessage("El conteo de " & CStr(r("Producto")) & " no es un número.", DatosEmpresa.Nombre)
                Exit Sub
            End If
        Next
        For Each r As DataRow In t.Rows
            Dim Conteo As String = If(IsDBNull(r("Conteo")), "", CStr(r("Conteo")).Trim)
            If Conteo <> "" AndAlso AjustarExistencia(CInt(r("idProducto")), CDbl(Conteo), "INVENTARIO FISICO") Then Ajustados += 1
        Next
        ShowMessage("Inventario aplicado: " & Ajustados & " productos ajustados.", DatosEmpresa.Nombre)
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ExportToXML(dgProductos)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
