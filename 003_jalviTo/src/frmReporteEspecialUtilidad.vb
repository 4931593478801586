''' <summary>
''' Shows a profit report for a date range. On load it fills the product-type and warehouse lists,
''' sets the range to the current month up to today and runs one search. Each search calls
''' SPReporteEspecialUtilidad with the dates, company id, product type and warehouse, binds the
''' result to the grid, then relabels and formats its columns. The product type comes from vFamilia,
''' which is updated only after loading ends; the warehouse is read from its combo at each search.
''' </summary>
Public Class frmReporteEspecialUtilidad
    Dim fInicial, fFinal As String
    ''' <summary>
    ''' Product-type id passed to the procedure; it stays "0" until the user changes the
    ''' product-type combo after the form has loaded.
    ''' </summary>
    Dim vFamilia As String = "0"
    Dim vAlmacen As String = "0"
    ''' <summary>
    ''' True while Load runs, so that filling the combos does not overwrite vFamilia.
    ''' </summary>
    Dim cargando As Boolean

    Public Sub New()
        ' Sets a rounded shape with radius 12 and a gray border before the designer code runs.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub

    Private Sub frmReporteVentasMensuales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cargando = True
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillTipoProducto(cbTipoProducto)
        FillAlmacenes(cbAlmacen)
        ' DateSerial with day 1 gives the first day of the current month, so the range runs from
        ' the 1st to now.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' Runs the same search as the button while cargando is still True, so the first result
        ' always uses vFamilia = "0".
        btnBuscar.PerformClick()
        cargando = False
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                ' Only the date part survives ToShortDateString; FechaISO turns it into the text
                ' placed inside the quoted procedure arguments.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                vAlmacen = cbAlmacen.SelectedValue

                Dim sSQL As New System.Text.StringBuilder
                sSQL.Append("EXEC SPReporteEspecialUtilidad ")
                sSQL.Append("@FechaInicial = '").Append(fInicial).Append("' ")
                sSQL.Append(",@FechaFinal = '").Append(fFinal).Append("' ")
                sSQL.Append(",@idEmpresa = ").Append(DatosEmpresa.idEmpresa)
                sSQL.Append(",@idTipoProducto = ").Append(vFamilia)
                sSQL.Append(",@idAlmacen = ").Append(vAlmacen)

                ' The lookups below need these exact column names in the result; if one is absent,
                ' the exception is caught and shown as a message.
                dgFacturas.DataSource = datos.LoadDataSet(sSQL.ToString, cnn)
                dgFacturas.Columns("CostoUnitarioConIVA").HeaderText = "Costo U. c/IVA"
                dgFacturas.Columns("CostoUnitarioSinIVA").HeaderText = "Costo U. s/IVA"
                dgFacturas.Columns("PrecioConIVA").HeaderText = "Venta U. c/IVA"
                dgFacturas.Columns("PrecioSinIVA").HeaderText = "Venta U. s/IVA"
                dgFacturas.Columns("GananciaPieza").HeaderText = "Gan x Pieza"
                dgFacturas.Columns("CostoExtendido").HeaderText = "Costo Extendido"
                dgFacturas.Columns("VentaExtendida").HeaderText = "Venta Extendida"
                dgFacturas.Columns("UtilidadBruta").HeaderText = "Utilidad Bruta"
                dgFacturas.Columns("PorcientoUtilidad").HeaderText = "%Utilidad"

                ' The procedure returns the range dates on every row; they are hidden because the
                ' pickers already show them.
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("fechaFinal").Visible = False

                dgFacturas.Columns("CostoUnitarioConIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("CostoUnitarioSinIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("PrecioConIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("PrecioSinIVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("GananciaPieza").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("CostoExtendido").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("VentaExtendida").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("UtilidadBruta").DefaultCellStyle.Format = "c"
                ' The escaped % is printed literally and does not multiply by 100, so 25.5 shows
                ' as "25.50 %".
                dgFacturas.Columns("PorcientoUtilidad").DefaultCellStyle.Format = "0.00 \%"

                dgFacturas.Columns("CostoUnitarioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("CostoUnitarioSinIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("PrecioConIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("PrecioSinIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("GananciaPieza").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("CostoExtendido").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("VentaExtendida").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("UtilidadBruta").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("PorcientoUtilidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("Cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' Clears the selection that binding leaves on the first row.
                dgFacturas.ClearSelection()

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success and on error, so the button never keeps the wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub cbTipoProducto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoProducto.SelectedIndexChanged
        If cargando = False Then
            ' The new value takes effect only on the next search; the grid is not refreshed here.
            vFamilia = cbTipoProducto.SelectedValue
        End If
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' Exports what the grid currently shows; the button is enabled in Load only if
        ' DatosUsuario.ExportarExcel allows it.
        ExportarDataGridAExcel(dgFacturas)
    End Sub
End Class
