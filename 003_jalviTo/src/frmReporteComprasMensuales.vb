' Lists purchase detail lines for a date range, filtered by product type and warehouse, in a grid,
' with options to print or export the same report. Load sets the filter lists and a default range.
' The search builds and runs the query, then formats the grid. Print and export work from the same
' filters and the grid's current contents, and both search and print refresh the shared date
' fields before using them.
Imports System.Text
Imports System.Data.SqlClient
Imports ClassDatos.datos

Public Class frmReporteComprasMensuales

    ''' <summary>
    ''' Both search and print reassign these from the pickers, so neither depends on an earlier
    ''' click.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmReporteVentasMensuales_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The export button is enabled only when the current user's ExportarExcel flag is true.
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillTipoProducto(cbTipoProducto)
        FillAlmacenes(cbAlmacen)
        ' The default range runs from the first day of the current month to now; on the 17th, that
        ' is day 1 through day 17.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        FechaServidor = fnFechaServidor()
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click

        ' The connection exists only for this click, and Using closes it even when the Catch
        ' handles an error.
        Using Conexion As New SqlConnection(StringConection)
            Dim query As String
            Try
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)

                Dim SQL As New StringBuilder

                ' A filter value of 0 means all. Type 3 gives "P.idTipoProducto=3 or 3=0" and
                ' keeps only type 3, while 0 makes "0=0" true for every row. The left join keeps
                ' products with no warehouse, but isnull maps them to 0, so they drop out once a
                ' warehouse is chosen.
                query = "Select CL.FolioCompra as  Folio, CL.fecha,PR.Nombre,P.Producto,A.Almacen, CD.Cantidad as Cantidad, UM.UnidadMedida, " & _
                      "CD.ImporteCompra as Total " & _
                      " From ComprasDetalle CD  with (NOLOCK)  " & _
                      "inner join Compras CL  with (NOLOCK) on CD.idCompra=CL.idCompra  " & _
                      "inner join Proveedor PR  with (NOLOCK) on CL.idProveedor=PR.idProveedor" & _
                      " inner join Productos P  with (NOLOCK) on CD.idProducto=P.idProducto  " & _
                      "inner join UnidadMedida UM  with (NOLOCK) on UM.idUnidadMedida=P.idUnidadMedida  " & _
                      "left outer join Almacenes A  with (NOLOCK) on P.idAlmacen=A.idAlmacen " & _
                      " Where  CL.Estatus='A'  and (P.idTipoProducto=" & CLng(cbTipoProducto.SelectedValue) & " or " & CLng(cbTipoProducto.SelectedValue) & "=0) " & _
                    "and ((" & CLng(cbAlmacen.SelectedValue) & "= 0) or (isnull(P.idAlmacen,0) =" & CLng(cbAlmacen.SelectedValue) & ")) " & _
                      " And CL.Fecha between  '" & fInicial & "' And '" & fFinal & "' and CL.idEmpresa = " & DatosEmpresa.idEmpresa.ToString

                SQL.Append(query)
                SQL.Append(" ORDER BY CL.Fecha")
                dgFacturas.DataSource = LoadDataSet(SQL.ToString, Conexion)

                ' These names must match the query's aliases; a mismatch throws and ends up in the
                ' Catch.
                dgFacturas.Columns("Nombre").HeaderText = "Proveedor"
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgFacturas.Columns("Folio").Width = 50
                dgFacturas.Columns("Total").Width = 65
                dgFacturas.Columns("fecha").Width = 75
                dgFacturas.Columns("Nombre").Width = 250
                dgFacturas.Columns("Almacen").Width = 250
                dgFacturas.ClearSelection()

                SQL = Nothing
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
        ' The print form gets the raw SelectedValue objects, not the CLng-converted values.
        Dim FrmS As New frmImprimirReporteComprasMensuales(fInicial, fFinal, cbTipoProducto.SelectedValue, cbAlmacen.SelectedValue)
        FrmS.StartPosition = FormStartPosition.CenterScreen
        FrmS.ShowDialog()
        ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
        FrmS.Dispose()
        FrmS = Nothing
        GC.Collect()
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ' Exports whatever the grid currently holds, which is the result of the last search.
        ExportToXML(dgFacturas)
    End Sub
End Class
