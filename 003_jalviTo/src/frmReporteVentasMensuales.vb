Imports System.Data.SqlClient
Imports ClassDatos.datos

''' <summary>
''' Lists the invoiced sales lines of a date range, by family and warehouse, and prints them with
''' frmImprimirReporteVentasMensuales.
''' </summary>
Public Class frmReporteVentasMensuales

    Private fInicial As String
    Private fFinal As String

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmReporteVentasMensuales_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillTipoProducto(cbTipoProducto)
        FillAlmacenes(cbAlmacen)
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Using Conexion As New SqlConnection(StringConection)
            Try
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                ' The same rows as the printout: invoices with Estatus 'A', lines not returned; a
                ' family or warehouse of 0 turns that filter off.
                Dim query As String = "Select isnull(F.Serie,'')+ cast(F.Folio as varchar(50)) as Folio," & _
                            "F.Fecha,C.Nombre,P.Producto,A.Almacen,FD.Cantidad as Cantidad, UM.UnidadMedida," & _
                            "FD.SubTotalConDescuentoDetalle as SubTotal,FD.ImporteIVA as IVA, FD.IEPS as IEPS," & _
                            " FD.TotalDetalle as Total " & _
                            "From FacturasDetalle FD  with (NOLOCK) inner join Facturas F  with (NOLOCK) on F.idFactura=FD.idFactura" & _
                            " inner join Cliente C  with (NOLOCK) on F.idCliente=C.idCliente" & _
                            " inner join Productos P  with (NOLOCK) on FD.idProducto=P.idProducto" & _
                            " inner join UnidadMedida UM  with (NOLOCK) on UM.idUnidadMedida=P.idUnidadMedida" & _
                            " left outer join Almacenes A  with (NOLOCK) on P.idAlmacen=A.idAlmacen" & _
                            " Where  F.Estatus='A' and isnull(FD.Devuelto,0) = 0 and (P.idTipoProducto=@idTipoProducto or @idTipoProducto=0) and ((@idAlmacen = 0) or (isnull(P.idAlmacen,0) = @idAlmacen))" & _
                            "  and F.Fecha between  @fInicial And @fFinal " & _
                            " and F.idEmpresa = @idEmpresa" & _
                            " ORDER BY F.Fecha"
                Dim Param() As SqlParameter = {New SqlParameter("@fInicial", fInicial), New SqlParameter("@fFinal", fFinal), _
                                               New SqlParameter("@idEmpresa", DatosEmpresa.idEmpresa), _
                                               New SqlParameter("@idTipoProducto", CLng(Val(cbTipoProducto.SelectedValue))), _
                                               New SqlParameter("@idAlmacen", CLng(Val(cbAlmacen.SelectedValue)))}
                dgFacturas.DataSource = LoadDataSet(query, Param, Conexion)

                dgFacturas.Columns("Nombre").HeaderText = "Cliente"
                For Each col As String In {"SubTotal", "IVA", "IEPS", "Total"}
                    dgFacturas.Columns(col).DefaultCellStyle.Format = "c"
                    dgFacturas.Columns(col).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Next
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Nombre").Width = 250
                dgFacturas.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click
        fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
        fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
        Dim FrmS As New frmImprimirReporteVentasMensuales(fInicial, fFinal, CLng(Val(cbTipoProducto.SelectedValue)), CLng(Val(cbAlmacen.SelectedValue)))
        FrmS.StartPosition = FormStartPosition.CenterScreen
        FrmS.ShowDialog()
        FrmS.Dispose()
        FrmS = Nothing
        GC.Collect()
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub
End Class
