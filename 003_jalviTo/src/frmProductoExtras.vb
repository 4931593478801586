Imports ClassDatos
Imports System.Data.SqlClient

''' <summary>
''' The product's rows in the tables that its Extras buttons name (frmProductos), with the columns
''' that the sale screens read: its similar products (ProductoSimilar), presentations
''' (ProductoPresentacion), quantity promotions (ProductoPromocion), the products of its package
''' (ProductoPaquete), and its lots and series (ProductosDetalle). The grid lists the product's
''' rows, a row picked in the grid loads into the fields, and Guardar inserts a new row (strOptType
''' empty) or updates the loaded one (strOptType "U").
''' </summary>
Public Class frmProductoExtras

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; the first element of each array is the column name in the table.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Private ReadOnly vidProducto As Integer
    Private ReadOnly vTipo As String
    ''' <summary>
    ''' The table's key; the column of the other product that a row names, typed by its code ("" in
    ''' the tables without one); the column a row of ProductosDetalle must fill to be of this kind.
    ''' </summary>
    Private clave, columnaHijo, filtro As String
    ''' <summary>
    ''' {column, caption, role, type} of the fields txtCampo1 to txtCampo4.
    ''' </summary>
    Private campos As String()()

    ''' <summary>
    ''' Tipo is the kind named by the button: Similares, Presentaciones, Promociones, Paquete, Lotes
    ''' or Series.
    ''' </summary>
    Public Sub New(ByVal idProducto As Integer, ByVal Producto As String, ByVal Tipo As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()
        vidProducto = idProducto
        vTipo = Tipo
        Me.Label9.Text = Tipo & ": " & Producto.Trim
    End Sub

    Private Sub frmProductoExtras_Load(sender As Object, e As EventArgs) Handles Me.Load
        columnaHijo = ""
        filtro = ""
        Select Case vTipo
            Case "Similares"
                strTableName = "ProductoSimilar" : clave = "idProductoSimilar" : columnaHijo = "idProductoSimilarHijo"
                campos = {}
            Case "Presentaciones"
                strTableName = "ProductoPresentacion" : clave = "idProductoPresentacion" : columnaHijo = "idProductoHijo"
                campos = {New String() {"CantidadUnidadesIncluidas", "Contiene", "M", "N"}, New String() {"FactorExistencia", "Factor de existencia", "M", "N"}}
            Case "Paquete"
                strTableName = "ProductoPaquete" : clave = "idProductoPaquete" : columnaHijo = "idProductoHijo"
                campos = {New String() {"Cantidad", "Cantidad", "M", "N"}}
            Case "Promociones"
                ' idPrecio names the price that the sale takes (0 the price, 1 price 2, ...).
                strTableName = "ProductoPromocion" : clave = "idProductoPromocion"
                campos = {New String() {"desde", "Desde cantidad", "M", "N"}, New String() {"hasta", "Hasta cantidad", "M", "N"},
                          New String() {"idPrecio", "Precio (0 = precio, 1 = precio 2...)", "M", "N"}, New String() {"CantidadMostrarMensaje", "Avisar desde cantidad", "", "N"}}
            Case "Lotes"
                strTableName = "ProductosDetalle" : clave = "idProductoDetalle" : filtro = "Lote"
                campos = {New String() {"Lote", "Lote", "M", "V"}, New String() {"Caducidad", "Caducidad (dd/mm/aaaa)", "", "D"},
                          New String() {"ExistenciaDetalle", "Existencia", "", "N"}, New String() {"ACTIVO", "Activo (1 sí, 0 no)", "M", "N"}}
            Case Else
                strTableName = "ProductosDetalle" : clave = "idProductoDetalle" : filtro = "Serie"
                campos = {New String() {"Serie", "Serie", "M", "V"}, New String() {"ACTIVO", "Activo (1 sí, 0 no)", "M", "N"}}
        End Select

        hsFields.Clear()
        hsFields.Add("txtidRenglon", New String() {clave, "KA", "N"})
        hsFields.Add("txtidProducto", New String() {"idProducto", "M", "N"})
        If columnaHijo <> "" Then hsFields.Add("txtidProductoHijo", New String() {columnaHijo, "M", "N"})
        lblCodigo.Visible = columnaHijo <> ""
        txtCodigo.Visible = columnaHijo <> ""
        For n As Integer = 1 To 4
            Dim etiqueta As Control = Me.Controls("lblCampo" & n), campo As Control = Me.Controls("txtCampo" & n)
            etiqueta.Visible = n <= campos.Length
            campo.Visible = n <= campos.Length
            If n <= campos.Length Then
                etiqueta.Text = campos(n - 1)(1) & ":"
                campo.Tag = campos(n - 1)(1)
                hsFields.Add(campo.Name, New String() {campos(n - 1)(0), campos(n - 1)(2), campos(n - 1)(3)})
            End If
        Next
        Me.txtidProducto.Text = CStr(vidProducto)
        Me.btnBuscar.PerformClick()
    End Sub

    Private Sub dgExtras_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgExtras.CellClick
        If dgExtras.RowCount > 0 Then CargarFila()
    End Sub

    Private Sub dgExtras_KeyUp(sender As Object, e As KeyEventArgs) Handles dgExtras.KeyUp
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                If dgExtras.RowCount > 0 Then CargarFila()
        End Select
    End Sub

    Private Sub CargarFila()
        Try
            datos.FillControlsOnSelectRow(dgExtras, hsFields, Me)
            If columnaHijo <> "" Then txtCodigo.Text = dgExtras.CurrentRow.Cells("Identificador").Value.ToString
            strOptType = "U"
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the product's rows, with the code and name of the product each one names.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New System.Text.StringBuilder("SELECT T." & clave & ",T.idProducto")
                If columnaHijo <> "" Then sql.Append(",T." & columnaHijo & ",P.Identificador,P.Producto")
                For Each campo As String() In campos
                    sql.Append(If(campo(3) = "D", ",CONVERT(varchar(10),T." & campo(0) & ",103) AS " & campo(0), ",T." & campo(0)))
                Next
                sql.Append(" FROM " & strTableName & " T")
                If columnaHijo <> "" Then sql.Append(" LEFT JOIN Productos P ON P.idProducto = T." & columnaHijo)
                sql.Append(" WHERE T.idProducto = @idProducto")
                If filtro <> "" Then sql.Append(" AND ISNULL(T." & filtro & ",'') <> ''")
                sql.Append(" ORDER BY T." & clave)
                Me.dgExtras.DataSource = datos.LoadDataSet(sql.ToString, {New SqlParameter("@idProducto", vidProducto)}, conn)
                For Each columna As DataGridViewColumn In Me.dgExtras.Columns
                    columna.Visible = {"Identificador", "Producto"}.Contains(columna.Name)
                Next
                For Each campo As String() In campos
                    Me.dgExtras.Columns(campo(0)).Visible = True
                    Me.dgExtras.Columns(campo(0)).HeaderText = campo(1)
                Next
                Me.dgExtras.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgExtras, hsFields, Me)
        ' Put back after AddItem so that the next insert carries the product.
        Me.txtidProducto.Text = CStr(vidProducto)
        txtCodigo.Text = ""
        strOptType = String.Empty
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Try
            Using conn As New SqlConnection(StringConection)
                ' The other product is typed by its code, and saved by its id.
                If columnaHijo <> "" Then
                    Dim hijo As DataTable = datos.LoadDataSet("SELECT idProducto FROM Productos WHERE idEmpresa = @idEmpresa AND Identificador = @Identificador",
                        {New SqlParameter("@idEmpresa", DatosEmpresa.idEmpresa), New SqlParameter("@Identificador", txtCodigo.Text.Trim)}, conn)
                    If hijo.Rows.Count = 0 Then
                        datos.ShowErrorMessage("Producto no existe.", DatosEmpresa.Nombre)
                        Exit Sub
                    End If
                    txtidProductoHijo.Text = hijo.Rows(0)(0).ToString
                End If
                If Not datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    Me.txtidRenglon.Text = "0"
                    datos.CreateItem(hsFields, strTableName, Me, conn)
                ElseIf strOptType = "U" Then
                    datos.UpdateItem(Me.dgExtras, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                End If
            End Using
            Me.btnLimpiar.PerformClick()
            Me.btnBuscar.PerformClick()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            If datos.DeleteItem(Me.dgExtras, hsFields, strTableName, conn, DatosEmpresa.Nombre) = 1 Then Me.btnLimpiar.PerformClick()
        End Using
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
