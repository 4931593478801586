' Shows a monthly inventory accounting report in a grid. On load, the form enables export
' according to the user's permission and preselects a month and year from the server date.
' Searching builds an EXEC call to a stored procedure from the chosen month, year and company id.
' It loads the result into the grid and formats the money columns as currency. Search errors
' appear in a message box, and the grid's rows can then be exported.
Imports System.Data.SqlClient
Imports ClassDatos, ClassCFDi, System.Text

Public Class frmReporteContabilidadInventarios

#Region "Constructor"
    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub
#End Region

#Region "Metodos"

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.btnExport.Enabled = DatosUsuario.ExportarExcel
        If Month(fnFechaServidor()) - 1 < 0 Then
            cbMes.SelectedIndex = 11
            txtAnno.Text = Year(fnFechaServidor()) - 1
        Else
            ' The month list is zero-based, so the server month minus one selects it, e.g. March
            ' (3) becomes index 2.
            cbMes.SelectedIndex = Month(fnFechaServidor()) - 1
            txtAnno.Text = Year(fnFechaServidor())
        End If
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ModuleGenerales.ExportToXML(dgContabilidadInventarios)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using cn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim cmd As New StringBuilder

                cmd.Append("EXEC SPReporteContabilidadInventarios ")
                cmd.Append("@Mes = ")
                ' Adding one turns the zero-based index back into a month number from 1 to 12.
                cmd.Append((Me.cbMes.SelectedIndex + 1).ToString)
                cmd.Append(",@Anno = ")
                ' A year that is not an integer makes Integer.Parse throw, so no query runs and
                ' the Catch shows the error.
                cmd.Append(Integer.Parse(Me.txtAnno.Text.Trim).ToString)
                cmd.Append(",@idEmpresa = ")
                cmd.Append(DatosEmpresa.idEmpresa)

                dgContabilidadInventarios.DataSource = datos.LoadDataSet(cmd.ToString, cn)
                ' Columns are looked up by name, so each one must exist in the procedure's result,
                ' or the Catch reports the failure.
                dgContabilidadInventarios.Columns("idProducto").Visible = False
                dgContabilidadInventarios.Columns("CostoPromedio").DefaultCellStyle.Format = "c"
                dgContabilidadInventarios.Columns("VentaPromedio").DefaultCellStyle.Format = "c"
                dgContabilidadInventarios.Columns("CostoActual").DefaultCellStyle.Format = "c"
                dgContabilidadInventarios.Columns("Valor").DefaultCellStyle.Format = "c"

                dgContabilidadInventarios.Columns("CostoPromedio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgContabilidadInventarios.Columns("VentaPromedio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgContabilidadInventarios.Columns("CostoActual").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgContabilidadInventarios.Columns("Valor").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgContabilidadInventarios.ClearSelection()
                cmd = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success and on error, so the button never stays on the wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
#End Region


End Class
