' Shows a log of observations about commission agents, filtered by date range and user, in a grid
' loaded from a stored procedure. On load, the form fills the user combo, sets the range from the
' first of the current month to today and runs the search. Each search stores its date bounds and
' user filter in fields, and printing passes those fields to a separate print form.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos.datos

Public Class frmReporteBitacoraComisionista

    ''' <summary>
    ''' These hold the filters of the last search that reached them, not the current values in the
    ''' pickers.
    ''' </summary>
    Dim fInicial As String
    Dim fFinal As String
    Dim Usu As String
    Public Sub New()

        ' Definiendo el tamaño de los bordes.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)

        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteBitacoraCliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        btnExport.Enabled = DatosUsuario.ExportarExcel
        ModuleGenerales.FillUsuarios(cbUsuario)

        ' On the 17th of a month, for example, the range covers the 1st to the 17th.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' The search reads the combo and the pickers, so it must run after they are filled.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ModuleGenerales.ExportToXML(dgBitacoraCliente)
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using oConn As SqlConnection = New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor

                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
                ' The end is pushed one day forward, so a chosen end of the 10th is sent as the
                ' 11th.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToShortDateString)
                Usu = cbUsuario.SelectedValue.ToString
                ' A selected value of "0" is sent as an empty @idUsuario.
                If Usu = "0" Then Usu = ""

                Dim strSql As New StringBuilder
                strSql.Append("EXEC SPBitacoraComisionista ")
                strSql.Append("@FechaInicial = '")
                strSql.Append(fInicial).Append("' ")
                strSql.Append(",@FechaFinal = '")
                strSql.Append(fFinal).Append("' ")
                strSql.Append(",@idUsuario = '")
                ' Doubling single quotes keeps the value inside its SQL string literal.
                strSql.Append(Usu.Replace("'", "''"))
                strSql.Append("'")

                dgBitacoraCliente.DataSource = LoadDataSet(strSql.ToString, oConn)
                ' A missing column here throws, and the Catch below shows the error instead.
                dgBitacoraCliente.Columns("Nombre").HeaderText = "Comisionista"
                dgBitacoraCliente.Columns("NombreCompleto").HeaderText = "Usuario"
                dgBitacoraCliente.Columns("idComisionistaObservaciones").Visible = False
                dgBitacoraCliente.Columns("idComisionista").Visible = False
                dgBitacoraCliente.Columns("idUsuario").Visible = False
                dgBitacoraCliente.Columns("FechaInicial").Visible = False
                dgBitacoraCliente.Columns("fechaFinal").Visible = False
                dgBitacoraCliente.Columns("EmisorNombre").Visible = False

                dgBitacoraCliente.Columns("Nombre").Width = 300
                dgBitacoraCliente.Columns("Observaciones").Width = 300
                dgBitacoraCliente.Columns("NombreCompleto").Width = 200
                dgBitacoraCliente.Columns("fecha").Width = 120

                dgBitacoraCliente.ClearSelection()

                strSql = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        ' Changing the pickers without searching again still prints the old filters.
        Dim frmImprimir As New frmImprimirReporteBitacoraComisionista(fInicial, fFinal, Usu)
        frmImprimir.StartPosition = FormStartPosition.CenterScreen
        frmImprimir.ShowDialog()
        frmImprimir.Dispose()
        frmImprimir = Nothing
        GC.Collect()
    End Sub

End Class
