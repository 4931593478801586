Imports ClassDatos
Imports System.Data.SqlClient

''' <summary>
''' Catalog of RestaurantModificadores, the products that frmRestaurantModificador offers as changes
''' to an order's line (no onion, well done ...), at no price. Guardar adds the product picked (or
''' changes the loaded row); Eliminar takes a product off the list.
''' </summary>
Public Class frmRestaurantModificadores

    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmRestaurantModificadores_Load(sender As Object, e As EventArgs) Handles Me.Load
        FillProductos(cbProducto)
        hsFields.Clear()
        hsFields.Add("txtidRestaurantModificador", New String() {"idRestaurantModificador", "KA", "N"})
        hsFields.Add("cbProducto", New String() {"idProducto", "M", "N"})
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgModificadores_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgModificadores.CellClick
        If dgModificadores.RowCount = 0 Then Exit Sub
        datos.FillControlsOnSelectRow(dgModificadores, hsFields, Me)
        strOptType = "U"
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                Me.dgModificadores.DataSource = datos.LoadDataSet("SELECT RC.idRestaurantModificador,RC.idProducto,P.Identificador,P.Producto FROM RestaurantModificadores RC " &
                    "INNER JOIN Productos P ON P.idProducto = RC.idProducto ORDER BY P.Producto", conn)
                Me.dgModificadores.Columns("idRestaurantModificador").Visible = False
                Me.dgModificadores.Columns("idProducto").Visible = False
                Me.dgModificadores.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgModificadores, hsFields, Me)
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If cbProducto.SelectedValue = 0 Then datos.ShowErrorMessage("Seleccione producto.", DatosEmpresa.Nombre) : Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    datos.CreateItem(hsFields, "RestaurantModificadores", Me, conn)
                Else
                    datos.UpdateItem(Me.dgModificadores, hsFields, "RestaurantModificadores", Me, conn, DatosEmpresa.Nombre)
                End If
            End Using
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            ' A duplicate is recognised by the unique index name in the error text.
            datos.ShowErrorMessage(If(InStr(ex.Message, "idx_RestaurantModificadores") > 0, "El producto ya es modificador.", ex.Message), DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            datos.DeleteItem(Me.dgModificadores, hsFields, "RestaurantModificadores", conn, DatosEmpresa.Nombre)
        End Using
        Me.btnLimpiar.PerformClick()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
