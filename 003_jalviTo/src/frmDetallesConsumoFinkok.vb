' Shows a rounded Telerik form with three grids of one customer's history, all looked up by the
' RFC given to the constructor. The grids hold invoiced quantities for a fixed set of product ids,
' consumption summed by year and month, and the customer's observation records. On load the grids
' are filled first and the totals after, because the totals are read back from the purchases grid.
' F5 opens a modal observations dialog for the same customer. The inactivate button marks the
' customer inactive and logs an observation.
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports System.Data.SqlClient
Imports ClassDatos.datos


Public Class frmDetallesConsumoFinkok
    ''' <summary>
    ''' Filters all three queries; each query doubles its single quotes before putting it into the
    ''' SQL text.
    ''' </summary>
    Dim ld_RFC As String
    ''' <summary>
    ''' Passed to the observations dialog and used as a quoted literal by the inactivation
    ''' statements.
    ''' </summary>
    Dim ld_idCliente As String
    Dim ld_NombreCliente As String

    Public Sub New(ByVal vRFC As String, ByVal idcli As String, ByVal Nom As String)
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = Drawing.Color.Gray
        Me.BorderWidth = 2
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        ld_RFC = vRFC
        ld_idCliente = idcli
        ld_NombreCliente = Nom
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists active ('A') invoice lines for the listed products whose customer has this RFC, oldest
    ''' first; on any error the message is shown and the grid keeps its previous contents.
    ''' </summary>
    Private Sub AcumuladoCompras()
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim SQL As New System.Text.StringBuilder
                SQL.Append("select F.Fecha, TD.TipoDocumento, F.Folio, FD.Cantidad, FD.TotalDetalle  ")
                SQL.Append("from FacturasDetalle FD  with (NOLOCK) ")
                SQL.Append("Inner join Facturas F  with (NOLOCK) on F.idFactura = FD.idFactura  ")
                SQL.Append("Inner join TipoDocumento TD  with (NOLOCK) on F.idTipoDocumento = TD.idTipoDocumento  ")
                SQL.Append("inner join Cliente C  with (NOLOCK) on C.idCliente = F.idCliente  ")
                SQL.Append("Where FD.idProducto in (858,847,556,1130,424,575,2539) ")
                SQL.Append("and F.Estatus ='A'  ")
                ' Doubling quotes keeps a value such as O'X as one string literal instead of
                ' ending it early.
                SQL.Append(" and C.RFC ='").Append(Replace(ld_RFC, "'", "''")).Append("'")
                SQL.Append(" order by F.Fecha")

                dgDetallesCompras.DataSource = LoadDataSet(SQL.ToString, cnn)
                ' Leaves no row highlighted after binding.
                dgDetallesCompras.ClearSelection()

                SQL = Nothing

            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' One row per year and month: two rows for 2021/3 with Cantidad 10 and 5 come out as a single
    ''' 2021/3 row with 15.
    ''' </summary>
    Private Sub ConsumoPAC()
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim SQL As New System.Text.StringBuilder
                SQL.Append("SELECT Anno,Mes,sum(Cantidad) as Cantidad  ")
                SQL.Append("FROM ConsumoFinkok ")
                SQL.Append("WHERE RFC ='").Append(Replace(ld_RFC, "'", "''")).Append("' ")
                SQL.Append("Group by Anno,mes ")
                SQL.Append("order by Anno,mes ")

                dgConsumoPAC.DataSource = LoadDataSet(SQL.ToString, cnn)
                dgConsumoPAC.ClearSelection()

                SQL = Nothing

            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub


    ''' <summary>
    ''' Joins observations to the customer by id and to the user who wrote them, so each entry shows
    ''' the author's full name.
    ''' </summary>
    Private Sub Incidencias()
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim SQL As New System.Text.StringBuilder
                SQL.Append("SELECT CO.Fecha,CO.Observaciones , U.NombreCompleto  ")
                SQL.Append("FROM ClienteObservaciones CO, Cliente C, Usuarios U ")
                SQL.Append("WHERE  CO.idCliente=C.idCliente and U.idUsuario = CO.idUsuario  and C.RFC ='").Append(Replace(ld_RFC, "'", "''")).Append("' ")
                SQL.Append("order by CO.Fecha")

                dgIncidencias.DataSource = LoadDataSet(SQL.ToString, cnn)
                ' Widths can only be set after binding, since the columns come from the result
                ' set; a missing column name throws and lands in the Catch.
                dgIncidencias.Columns.Item("Observaciones").Width = 350
                dgIncidencias.Columns.Item("Fecha").Width = 150

                dgIncidencias.ClearSelection()

                SQL = Nothing

            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using
    End Sub


    ''' <summary>
    ''' Reads the rows already bound to the purchases grid, so it gives 0 unless AcumuladoCompras
    ''' has run first.
    ''' </summary>
    Private Sub CalculaTotales()
        Dim Suma As Integer = 0
        Dim DiferenciaConsumo As Integer = 0
        Dim ConsumoTotal As Integer = 0
        Dim FechaHasta As String
        Dim FechaDesde As String

        For i As Integer = 0 To dgDetallesCompras.Rows.Count - 1
            ' For rows with Cantidad 100 and 250 the sum becomes 350.
            Suma = Suma + CInt(dgDetallesCompras.Rows(i).Cells("Cantidad").Value)
        Next

        txtTotalCompras.Text = Suma

        FechaDesde = Format(CDate("01/01/2010"), "yyyy-MM-ddTHH:mm:ss")
        FechaHasta = Format(Now.AddDays(1), "yyyy-MM-ddTHH:mm:ss")

        txtTotalConsumo.Text = ConsumoTotal
        ' With that 350 and a consumption total of 0, the difference box shows 350.
        DiferenciaConsumo = Suma - ConsumoTotal
        txtDiferenciaConsumo.Text = DiferenciaConsumo

    End Sub


    ''' <summary>
    ''' Purchases must load before CalculaTotales; the other two loads are independent of it.
    ''' </summary>
    Private Sub frmDetallesConsumoFinkok_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AcumuladoCompras()
        ConsumoPAC()
        CalculaTotales()
        Incidencias()

    End Sub

    Private Sub frmDetallesConsumoFinkok_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyValue = Keys.F5 Then
            Dim objFrm As New frmClienteObservaciones(ld_idCliente, ld_NombreCliente)
            objFrm.StartPosition = FormStartPosition.CenterScreen
            objFrm.ShowDialog()
            ' Marks the key as handled once the dialog has closed.
            e.Handled = True
        End If
    End Sub


    Private Sub btnInactivar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInactivar.Click
        ' Nothing is changed unless the user answers Yes.
        If MessageBox.Show("¿Seguro desea INACTIVAR este cliente?", "INACTIVAR CLIENTE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

            ''''''''''desactivamos este cliente
            EjecutarQuerySinResultados("Update Cliente Set Estatus ='I' Where idCliente= '" & Replace(ld_idCliente, "'", "''") & "'")

            ' Runs as a separate statement after the status update, recording the block with the
            ' server's current time and the current user's id inserted unquoted.
            EjecutarQuerySinResultados("INSERT INTO ClienteObservaciones   (idCliente  ,Observaciones  ,Fecha  ,idUsuario  )  VALUES  ('" & Replace(ld_idCliente, "'", "''") & "','Bloqueado en Finkok desde pantalla de Histórico de consumos.', getdate(), " & idUsuario & ")")


        End If
    End Sub
End Class
