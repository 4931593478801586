' Shows a grid comparing stock against maximum levels, filtered by product type and warehouse. On
' load, the filter combos are filled and a search runs at once through the search button, so the
' form opens with data. The search calls the stored procedure SPMaximo with the company id and
' both selected filter values, then binds the result and hides and formats its columns. Printing
' passes the same two filter values to a separate dialog form, and export hands the grid to
' ExportToXML.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Drawing.Printing
Imports Telerik.WinControls
Imports System.Data.Sql

Public Class frmReporteInventariosMaximo
    Public Sub New()
        MyBase.New()

        'MODIFIED: Creación del objeto
        Shape = New RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 2
        'MODIFIED: Creación del objeto

        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteInventariosMaximo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Export is only available when the current user's ExportarExcel flag is set.
        btnExport.Enabled = DatosUsuario.ExportarExcel

        ' Both combos must be filled before the PerformClick below, because the search reads their
        ' SelectedValue.
        FillTipoProducto(cbFamilia)

        FillAlmacenes(cbAlmacen)

        btnBuscar.PerformClick()

    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgMaximo)
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Dim TipoProducto As String = cbFamilia.SelectedValue

        Using cmd As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                Dim SP As New StringBuilder
                SP.Append("EXEC SPMaximo ")
                SP.Append("@idEmpresa = ")
                SP.Append(DatosEmpresa.idEmpresa)
                SP.Append(",@idTipoProducto = ")
                SP.Append(TipoProducto)
                SP.Append(",@idAlmacen = ")
                SP.Append(cbAlmacen.SelectedValue)

                dgMaximo.DataSource = datos.LoadDataSet(SP.ToString, cmd)
                ' A missing column here throws and ends in the Catch message; only Logotipo is
                ' checked first, so the result may lack it without error.
                dgMaximo.Columns("idProducto").Visible = False
                dgMaximo.Columns("idEmpresa").Visible = False
                If dgMaximo.Columns.Contains("Logotipo") Then dgMaximo.Columns("Logotipo").Visible = False
                dgMaximo.Columns("EmisorNombre").Visible = False

                ' Five decimals with group separators, so 1234.5 shows as 1,234.50000.
                dgMaximo.Columns("Existencia").DefaultCellStyle.Format = "###,###,##0.00000"
                dgMaximo.Columns("Maximo").DefaultCellStyle.Format = "###,###,##0.00000"

                dgMaximo.Columns("Existencia").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgMaximo.Columns("Maximo").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

                dgMaximo.Columns("Existencia").Width = 100
                dgMaximo.Columns("Maximo").Width = 100

                dgMaximo.Columns("Producto").Width = 300
                dgMaximo.Columns("Almacen").Width = 300

                dgMaximo.ClearSelection()

                SP = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success or failure, so the button never keeps the wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using
    End Sub

    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click
        Dim TipoProducto As String = cbFamilia.SelectedValue

        Dim frmImprimirMaximo As New frmImprimirReporteInventariosMaximo(TipoProducto, cbAlmacen.SelectedValue)
        frmImprimirMaximo.StartPosition = FormStartPosition.CenterScreen
        frmImprimirMaximo.ShowDialog()
        ' ShowDialog does not dispose the form when it closes, so it is released here.
        frmImprimirMaximo.Dispose()
        frmImprimirMaximo = Nothing
        GC.Collect()

    End Sub

End Class
