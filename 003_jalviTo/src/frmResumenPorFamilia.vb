' Shows a movement summary by product family for a date range, filtered by company, family,
' warehouse, type and document type. Load fills the filter combos, sets the range to the first of
' the current month through now and runs the search once. The search builds an EXEC call to a
' stored procedure from the filters, binds the result to the grid and reshapes its columns.
' Printing reuses the dates and family stored in fields, but reads warehouse, type and document
' type from the combos at click time.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports System.Text

Public Class frmResumenPorFamilia
#Region "Declaración de variables"
    Private fInicial As String
    Private fFinal As String
    Private vFamilia As String = "0"
    ''' <summary>
    ''' True only during Load, so selection events raised while the combos fill do not overwrite
    ''' vFamilia.
    ''' </summary>
    Private cargando As Boolean
#End Region

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before any combo is filled, because filling cbTipoProducto can raise
        ' SelectedIndexChanged.
        cargando = True
        FillTipoDocumento(cbTipoDocumento)

        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillTipoProducto(cbTipoProducto)

        FillAlmacenes(cbAlmacen)

        Call FillComprasVentas(cbTipo)

        ' DateSerial with day 1 gives the first day of the current month; on any day in March this
        ' yields March 1.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' Runs the search immediately, with cargando still True and the family still "0".
        btnBuscar.PerformClick()
        cargando = False
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                ' ToShortDateString drops the time before FechaISO formats it. Both strings stay
                ' in fields for btnImprimir.
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                fFinal = FechaISO(dtpFechaFinal.Value.ToShortDateString)
                Dim strSQL As New StringBuilder
                ' Dates and @idTipo are wrapped in single quotes; the other parameters are
                ' appended as bare values, so each combo must hold a numeric SelectedValue.
                strSQL.Append("EXEC SPMovimientosPorFamilia ")
                strSQL.Append("@FechaInicial = '")
                strSQL.Append(fInicial).Append("' ")
                strSQL.Append(",@FechaFinal = '")
                strSQL.Append(fFinal).Append("' ")
                strSQL.Append(",@idEmpresa = ")
                strSQL.Append(DatosEmpresa.idEmpresa)
                strSQL.Append(",@idTipoProducto = ")
                strSQL.Append(vFamilia)
                strSQL.Append(",@idAlmacen = ")
                strSQL.Append(cbAlmacen.SelectedValue)
                strSQL.Append(",@idTipo = '")
                strSQL.Append(cbTipo.SelectedValue).Append("'")
                strSQL.Append(",@idTipoDocumento = ")
                strSQL.Append(cbTipoDocumento.SelectedValue)
                ' Every column named below must exist in the result. A missing name throws, skips
                ' the rest of the formatting and goes to the Catch.
                dgFacturas.DataSource = ClassDatos.datos.LoadDataSet(strSQL.ToString, cn)
                dgFacturas.Columns("Proveedor").HeaderText = "Nombre"
                dgFacturas.Columns("Importe").HeaderText = "Sub Total"
                dgFacturas.Columns("PorcientoIEPS").HeaderText = "% IEPS"
                dgFacturas.Columns("TipoProducto").HeaderText = "Familia"
                dgFacturas.Columns("ClaveUnidadMedida").HeaderText = "U.Medida"
                dgFacturas.Columns("ControlObra").Visible = False

                ' Obra is hidden only when the configuration value is exactly "0".
                If ContaConfiguracion.ControlObras = "0" Then
                    dgFacturas.Columns("Obra").Visible = False
                End If
                dgFacturas.Columns("FechaInicial").Visible = False
                dgFacturas.Columns("FechaFinal").Visible = False
                dgFacturas.Columns("Importe").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("IVA").DefaultCellStyle.Format = "c"
                dgFacturas.Columns("IVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.Columns("Importe").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("PorcientoIEPS").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Folio").Width = 120
                dgFacturas.Columns("Importe").Width = 65
                dgFacturas.Columns("IVA").Width = 65
                dgFacturas.Columns("Proveedor").Width = 300
                dgFacturas.ClearSelection()


                strSQL = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Restores the Hand cursor whether the search succeeded or failed.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click


        ' The dates come from the last search, not from the pickers, so pickers changed without
        ' searching are ignored here.
        Dim f As New frmImprimirResumenPorFamilia(fInicial, fFinal, vFamilia, cbAlmacen.SelectedValue, cbTipo.SelectedValue, cbTipoDocumento.SelectedValue)
        f.StartPosition = FormStartPosition.CenterScreen
        f.ShowDialog()
        f.Dispose()
        f = Nothing
        GC.Collect()
    End Sub

    Private Sub cbTipoProducto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoProducto.SelectedIndexChanged
        If cargando Then Exit Sub
        ' Only the stored family changes; the grid keeps its old rows until Buscar is clicked
        ' again.
        vFamilia = cbTipoProducto.SelectedValue
    End Sub
End Class
