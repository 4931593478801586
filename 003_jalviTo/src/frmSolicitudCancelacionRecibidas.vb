' Windows form that lists received cancellation requests for the current company, filtered by
' status, by running a stored procedure and binding its result to a grid. On load it sets the date
' pickers and shows pending ("P") requests. The search button reloads the grid with the status
' chosen in the combo. Clicks on the first two grid columns check that the row is pending and then
' reload the pending list.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports System.Text
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.Styles
Imports ClassCFDiv33
Public Class frmSolicitudCancelacionRecibidas
    ''' <summary>
    ''' These fields hold the values computed by the most recent Buscar call and are overwritten on
    ''' every search.
    ''' </summary>
    Dim fInicial, fFinal, vEstatus As String


    Sub New()
        MyBase.New()
        ' The rounded shape and border are set before InitializeComponent builds the controls.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmReporteVentasPeriodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Export is enabled only when the current user's ExportarExcel flag allows it.
        btnExport.Enabled = DatosUsuario.ExportarExcel
        FillEstatusSolicitudCancelacion(cbEstatus)
        dtpFechaInicial.Value = Now.AddMonths(-1)
        dtpFechaFinal.Value = Now
        ' The first load always shows pending requests, whatever the combo holds.
        Buscar("P")
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgFacturas)
    End Sub

    Private Sub Buscar(ByVal Estat As String)
        Using dbConexion As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString())
                ' The final date moves forward one day, so a final date of the 10th gives a bound
                ' on the 11th.
                fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToString)
                vEstatus = Estat
                Dim sql As New Text.StringBuilder
                sql.Append("EXEC SPSolicitudCancelacionesRecibidas ")
                sql.Append("@idEmpresa = ")
                sql.Append(DatosEmpresa.idEmpresa)
                sql.Append(",@Estatus = '")
                ' Single quotes are doubled so the status value stays inside its SQL string
                ' literal.
                sql.Append(Replace(vEstatus, "'", "''"))
                sql.Append("'")

                dgFacturas.DataSource = ClassDatos.datos.LoadDataSet(sql.ToString, dbConexion)
                ' Columns are looked up by name after binding, so a result set without them raises
                ' an exception that the Catch below reports.
                dgFacturas.Columns("idPendienteCancelacionRecibida").Visible = False
                dgFacturas.Columns("idEmpresa").Visible = False
                dgFacturas.Columns("EmisorNombre").Visible = False
                dgFacturas.Columns("FechaRespuesta").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                dgFacturas.Columns("UUID").Width = 200
                dgFacturas.ClearSelection()

                sql = Nothing
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The cursor is restored in Finally, so it resets even when the query fails.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Buscar(Me.cbEstatus.SelectedValue)
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        Dim indiceFila As Integer = e.RowIndex
        ' Header-row clicks arrive with a row index of -1 and are ignored.
        If indiceFila < 0 Then Exit Sub
        Dim vUUID As String = sender.Rows(indiceFila).Cells("UUID").Value

        ' Columns 0 and 1 act only on rows with status "P"; any other status shows a message.
        If e.ColumnIndex = 0 Then
            If sender.Rows(indiceFila).Cells("Estatus").Value = "P" Then
            Else
                ClassDatos.datos.ShowErrorMessage("Debe estar en estatus P - (Pendiente).", DatosEmpresa.Nombre)
            End If


        End If
        If e.ColumnIndex = 1 Then
            If sender.Rows(indiceFila).Cells("Estatus").Value = "P" Then
            Else
                ClassDatos.datos.ShowErrorMessage("Debe estar en estatus P - (Pendiente).", DatosEmpresa.Nombre)
            End If


        End If

        ' After any non-header click the grid reloads pending rows, which replaces the status the
        ' user last searched for.
        Buscar("P")
    End Sub


    ''' <summary>
    ''' Returns True when at least one pending row has the given UUID. A query error is swallowed
    ''' and leaves the count at 0, so the result is False.
    ''' </summary>
    Private Function fnExisteUUID(ByVal folio As String) As Boolean
        Dim numExiste As Integer = 0
        Dim dbConex As New SqlConnection(StringConection)
        Dim command As SqlCommand = Nothing
        Try
            dbConex.Open()
            command = dbConex.CreateCommand()

            command.Connection = dbConex

            Try

                command.CommandText = "Select COunt(0) From PendienteCancelacionRecibidas Where Estatus='P' and UUID = @UUID;"
                command.Parameters.AddWithValue("@UUID", folio)
                ' ExecuteScalar returns an Object that is implicitly converted to Integer here.
                numExiste = command.ExecuteScalar()


            Catch ex As System.Exception

            Finally
                ' The inner Finally closes the connection, and the outer Finally then disposes the
                ' command and the connection.
                If (dbConex.State = System.Data.ConnectionState.Open) Then
                    dbConex.Close()
                End If
            End Try
            If numExiste > 0 Then
                Return True
            Else
                Return False
            End If
        Finally
            If command IsNot Nothing Then
                command.Dispose()
            End If

            If dbConex IsNot Nothing Then
                dbConex.Dispose()
            End If

        End Try
    End Function

End Class
