Imports ClassDatos

''' <summary>
''' Cierre de la cuenta de una mesa: la cuenta impresa pasa a cierre (Estatus 'P') y el cobro la
''' convierte en ticket en la pantalla de venta; cobrada, la cuenta queda cerrada (Estatus 'C')
''' con el ticket que la pagó, y la mesa libre.
''' </summary>
Public Class frmCerrarCuenta
    Private ld_idMesero As Integer
    Private ld_NombreMesero As String
    Private ld_idZona As Integer
    Private ld_idMesa As Integer
    Private ld_idCuenta As Integer
    Private ld_idFacturaCobrada As String = ""

    Public Sub New(ByVal vidMesero As Integer, ByVal vNombreMesero As String, ByVal vidZona As Integer, ByVal vidMesa As Integer)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ld_idMesero = vidMesero
        ld_NombreMesero = vNombreMesero
        ld_idZona = vidZona
        ld_idMesa = vidMesa
        InitializeComponent()
    End Sub

    Private Sub frmCerrarCuenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cierrame = False
        btnImprimirCuenta.Enabled = DatosMesero.PuedeImprimirCuenta = "1" Or DatosMesero.Administrador = "1"
        btnCobrar.Enabled = DatosMesero.PuedeCobrar = "1" Or DatosMesero.Administrador = "1"
        ld_idCuenta = CInt(If(fnEjecutaINV("Select top 1 idCuenta from RestaurantCuenta where idMesa = @idMesa and Estatus in ('A','P') order by idCuenta desc", "@idMesa", ld_idMesa), 0))
        Dim vRenglones As DataTable = fnConsultaINV("Select RC.idProducto, P.Producto, RC.Cantidad, RC.PrecioFinal as Precio, RC.Cantidad * RC.PrecioFinal as Importe " &
            "from RestaurantComanda RC Inner Join Productos P On P.idProducto = RC.idProducto where RC.idCuenta = @idCuenta and RC.Estatus = 'A' order by RC.idComanda", "@idCuenta", ld_idCuenta)
        dgCuenta.DataSource = vRenglones
        dgCuenta.Columns("idProducto").Visible = False
        Dim vTotal As Double = 0
        For Each vRow As DataRow In vRenglones.Rows
            vTotal += CDbl(vRow("Importe"))
        Next
        lblTotal.Text = "Total: " & Format(vTotal, "c")
    End Sub

    ''' <summary>Imprime la cuenta y la deja en cierre: la mesa ya no recibe comandas.</summary>
    Private Sub btnImprimirCuenta_Click(sender As Object, e As EventArgs) Handles btnImprimirCuenta.Click
        If ld_idCuenta = 0 Then Exit Sub
        fnEjecutaINV("UPDATE RestaurantCuenta SET Estatus = 'P' WHERE idCuenta = @idCuenta", "@idCuenta", ld_idCuenta)
        Dim vReporte As New crCuentaTicket2017
        vReporte.SetDataSource(CType(dgCuenta.DataSource, DataTable))
        vReporte.PrintToPrinter(1, False, 0, 0)
        Me.Close()
    End Sub

    ''' <summary>Pasa los renglones de la cuenta a una venta; si la venta se guarda, la cuenta queda cerrada con ese ticket.</summary>
    Private Sub btnCobrar_Click(sender As Object, e As EventArgs) Handles btnCobrar.Click
        If ld_idCuenta = 0 Then Exit Sub
        Dim vVenta As New frmPuntodeVenta
        AddHandler vVenta.Shown, AddressOf CargarCuentaEnVenta
        AddHandler vVenta.txtidFactura.TextChanged, Sub() If vVenta.txtidFactura.Text <> "" Then ld_idFacturaCobrada = vVenta.txtidFactura.Text
        vVenta.StartPosition = FormStartPosition.CenterScreen
        vVenta.ShowDialog()
        If ld_idFacturaCobrada <> "" Then
            fnEjecutaINV("UPDATE RestaurantCuenta SET Estatus = 'C', idFactura = @idFactura WHERE idCuenta = @idCuenta; UPDATE RestaurantComanda SET Estatus = 'C' WHERE idCuenta = @idCuenta and Estatus = 'A'",
                         "@idFactura", CInt(ld_idFacturaCobrada), "@idCuenta", ld_idCuenta)
            Me.Close()
        End If
    End Sub

    ''' <summary>Los renglones de la cuenta entran a la venta con el precio de la cuenta (con IVA, descuento del mesero incluido), como el cajero los agrega.</summary>
    Private Sub CargarCuentaEnVenta(sender As Object, e As EventArgs)
        Dim vVenta As frmPuntodeVenta = CType(sender, frmPuntodeVenta)
        For Each vRow As DataRow In CType(dgCuenta.DataSource, DataTable).Rows
            vVenta.arrDatosProducto = vVenta.fnDatosProducto(vRow("idProducto").ToString)
            vVenta.txtIdentificador.Text = vRow("Producto").ToString
            vVenta.txtCantidad.Text = vRow("Cantidad").ToString
            vVenta.txtPrecio.Text = vRow("Precio").ToString
            vVenta.btnAgregar.PerformClick()
        Next
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
