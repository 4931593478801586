' Looks up a customer order by the typed folio within the active company and, when found, fills
' the open order form with its discount, customer data, RFC, observations and name, then loads its
' detail lines and closes itself. When no row comes back it shows a validation message and clears
' the order form, and any exception shows a generic error message. The query is rebuilt on each
' click and runs on a new connection.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos
Public Class frmPreCargarPedidoCliente
    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Dim sSQL As New StringBuilder
        sSQL.Append("SELECT PC.idPedidoCliente,PC.idEmpresa ,PC.idCliente ")
        sSQL.Append(",PC.NombreCliente as Nombre,C.RFC")
        sSQL.Append(",PC.NumeroPedidoCliente,PC.Fecha")
        ' A missing invoice id comes back as 0, and a missing status comes back as 'A'.
        sSQL.Append(",isnull(PC.idFactura, 0) as idFactura")
        sSQL.Append(",PC.PorcentajeDescuento")
        sSQL.Append(",PC.SubTotalAntesDescuento,PC.ImporteDescuento")
        sSQL.Append(",PC.ImporteIVA")
        sSQL.Append(",PC.Observaciones, PC.RutaPDF, isnull(PC.Estatus,'A') as Estatus ")
        sSQL.Append("FROM PedidosCliente PC  with (NOLOCK) ")
        sSQL.Append("inner join Cliente C  with (NOLOCK) on  PC.idCliente = C.idCliente ")
        sSQL.Append("WHERE PC.idEmpresa  = ").Append(DatosEmpresa.idEmpresa)
        ' The folio is sent as a parameter, so the trimmed text is matched exactly within the
        ' active company.
        sSQL.Append(" AND PC.NumeroPedidoCliente = @NumeroPedidoCliente")
        Using con As New SqlConnection(StringConection)

            Try
                Using com As New SqlCommand
                    With com
                        .CommandType = CommandType.Text
                        .CommandText = sSQL.ToString
                        .Parameters.AddWithValue("@NumeroPedidoCliente", txtFolioPedido.Text.Trim)
                        .Connection = con
                        .Connection.Open()

                        Using dr As SqlDataReader = .ExecuteReader
                            ' Read is called only once, so if several orders share the folio, only
                            ' the first row fills the form.
                            dr.Read()
                            If dr.HasRows Then
                                frmPedidosCliente.btnGuardar.Enabled = True
                                frmPedidosCliente.txtidEmpresa.Text = DatosEmpresa.idEmpresa
                                frmPedidosCliente.txtDescuento.Text = dr("PorcentajeDescuento")
                                frmPedidosCliente.arrDatosCliente = frmFactura33.fnDatosCliente(dr("idCliente"))
                                frmPedidosCliente.txtCodigoCliente.Text = dr("RFC")
                                ' The form date comes from the server, not from the order's Fecha
                                ' column.
                                frmPedidosCliente.txtFecha.Text = fnFechaServidor()
                                frmPedidosCliente.txtObservaciones.Text = dr("Observaciones")
                                frmPedidosCliente.txtNombreCliente.Text = dr("Nombre")
                                frmPedidosCliente.dgClientes.Visible = False
                                ' The detail lines are loaded by the internal order id before this
                                ' dialog closes.
                                Call frmPedidosCliente.BuscarDetallesPedidoCliente(dr("idPedidoCliente"))
                                Me.Close()
                            Else
                                datos.ShowValidationMessage("Pedido no existe.", DatosEmpresa.Nombre)
                                ' Clearing the order form here keeps data from an earlier lookup
                                ' from staying on screen.
                                frmPedidosCliente.LimpiaTodo()
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                datos.ShowErrorMessage("Error", "")

            Finally
                ' The connection is closed whether the lookup succeeded or threw.
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
            End Try
            sSQL = Nothing
        End Using

    End Sub

End Class
