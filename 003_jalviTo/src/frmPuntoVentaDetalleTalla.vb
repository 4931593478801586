Imports ClassDatos

''' <summary>
''' Reparte la cantidad vendida de un producto entre sus tallas y colores (ProductosTallaColor);
''' deja en el renglón de la venta "(ids);(cantidades)", que el guardado descuenta.
''' </summary>
Public Class frmPuntoVentaDetalleTalla
    Private vFormPadre As frmPuntodeVenta
    Private vidProducto As Integer
    Private vCantidadVendida As Double
    Private vFilaAgregada As Integer
    Private vTallasCapturadas As String

    Public Sub New(ByVal FormPadre As frmPuntodeVenta, ByVal idProducto As Integer, ByVal CantidadVendida As String, ByVal FilaAgregada As Integer, ByVal TallasCapturadas As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vFormPadre = FormPadre
        vidProducto = idProducto
        vCantidadVendida = Val(CantidadVendida)
        vFilaAgregada = FilaAgregada
        vTallasCapturadas = If(TallasCapturadas, "")
        InitializeComponent()
    End Sub

    Private Sub frmPuntoVentaDetalleTalla_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblBuscar.Text = "Cantidad vendida: " & vCantidadVendida
        txtBuscar.Visible = False
        dgDocumentos.DataSource = fnConsultaINV("SELECT idProductoTallaColor, idTalla as Talla, idColor as Color, isnull(ExistenciaTallaColor,0) as Existencia, 0.0 as Cantidad FROM ProductosTallaColor WHERE idProducto = @idProducto ORDER BY idTalla, idColor", "@idProducto", vidProducto)
        dgDocumentos.Columns("idProductoTallaColor").Visible = False
        For Each vColumna As DataGridViewColumn In dgDocumentos.Columns
            vColumna.ReadOnly = vColumna.Name <> "Cantidad"
        Next
        ' Lo ya capturado para el renglón vuelve a su talla.
        Dim vPartes() As String = vTallasCapturadas.Split(";"c)
        If vPartes.Length = 2 Then
            Dim vIds() As String = vPartes(0).Trim("("c, ")"c).Split(","c)
            Dim vCantidades() As String = vPartes(1).Trim("("c, ")"c).Split(","c)
            For Each vRow As DataGridViewRow In dgDocumentos.Rows
                Dim i As Integer = Array.IndexOf(vIds, vRow.Cells("idProductoTallaColor").Value.ToString)
                If i >= 0 And i < vCantidades.Length Then vRow.Cells("Cantidad").Value = Val(vCantidades(i))
            Next
        End If
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        dgDocumentos.EndEdit()
        Dim vIds As New List(Of String)
        Dim vCantidades As New List(Of String)
        Dim vSuma As Double = 0
        For Each vRow As DataGridViewRow In dgDocumentos.Rows
            Dim vCantidad As Double = Val(vRow.Cells("Cantidad").Value)
            If vCantidad > 0 Then
                vIds.Add(vRow.Cells("idProductoTallaColor").Value.ToString)
                vCantidades.Add(vCantidad.ToString)
                vSuma += vCantidad
            End If
        Next
        If vSuma <> vCantidadVendida And vSuma <> 0 Then
            datos.ShowErrorMessage("No coinciden las cantidades ", DatosEmpresa.Nombre)
            Exit Sub
        End If
        vFormPadre.dgDetalle.Rows(vFilaAgregada).Cells("clidProductoTallas").Value = "(" & String.Join(",", vIds) & ");(" & String.Join(",", vCantidades) & ")"
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
