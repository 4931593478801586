' Looks up an earlier invoice by company, folio and document type and copies its header values
' into the frmFactura33 editor. On load, the document-type combo is filled. Accept runs one
' parameterized query that joins Facturas with TipoDocumento, Cliente and Monedas. It then pushes
' the first row's values into the editor's text boxes and combos and closes this dialog. If no row
' matches or any step throws, the editor is cleared through LimpiaTodo and a message is shown.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

Public Class frmPreCargarFactura33

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The folio is sent as the raw text box string, the company comes from DatosEmpresa and the
    ''' type comes from the combo's selected value, so all three must match for a row to be found.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim sql As New StringBuilder
        sql.Append("SELECT F.idFactura, F.idEmpresa ,F.idTipoDocumento,TD.TipoDocumento,F.idCliente")
        sql.Append(",C.Nombre as NombreCliente,C.RFC, F.idFormaPago,F.idMetodoPago")
        sql.Append(",F.Fecha")
        sql.Append(",F.PorcentajeDescuento")
        sql.Append(",F.SubTotalAntesDescuento,F.ImporteDescuento")
        sql.Append(",F.ImporteIVA,F.DatosEnvio,F.Estatus, F.ImporteIEPS, F.ImporteRetIVA, F.ImporteISR, F.ImporteIMCD, F.ImporteISSH ")
        ' Only Propina and idCondicionesPago are defaulted to 0 here. The other columns read below
        ' must be non-null, or the assignment throws, the editor is cleared and the error is shown.
        sql.Append(",F.idMoneda, M.Descripcion as Moneda, F.TipoCambio, F.NumCtaPago, isnull(F.Propina,0) as Propina ")
        sql.Append(",isnull(F.idCondicionesPago,0) as  idCondicionesPago, F.DatosEnvio, F.UsoCFDi  ")
        sql.Append("FROM Facturas F, TipoDocumento TD, Cliente C, Monedas M ")
        sql.Append("WHERE F.idTipoDocumento = TD.idTipoDocumento and F.idMoneda = M.idMoneda And ")
        sql.Append("F.idCliente = C.idCliente AND F.idEmpresa = ")
        sql.Append("@idEmpresa")
        sql.Append(" and F.Folio  = ")
        sql.Append("@Folio")
        sql.Append(" and F.idTipoDocumento  = ")
        sql.Append("@idTipoDocumento")

        Using sqlConn As New SqlClient.SqlConnection(StringConection)
            Try
                Using sqlComm As New SqlClient.SqlCommand
                    With sqlComm
                        .CommandType = CommandType.Text
                        .CommandText = sql.ToString
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@Folio", txtFolioFactura.Text)
                        .Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        .Connection = sqlConn
                        .Connection.Open()
                        Using SqlDr As SqlDataReader = .ExecuteReader
                            ' Read is called before HasRows is tested. HasRows reflects the whole
                            ' result, so an empty result goes to the Else branch. When several
                            ' invoices share the key, only the first row returned is used.
                            SqlDr.Read()
                            If SqlDr.HasRows Then
                                frmFactura33.btnGuardar.Enabled = True
                                frmFactura33.txtidEmpresa.Text = DatosEmpresa.idEmpresa
                                frmFactura33.txtDescuento.Text = SqlDr.Item("PorcentajeDescuento")
                                ' Detail lines are loaded by the editor's own BuscarDetalles from
                                ' the invoice id. The client data is then fetched separately
                                ' through fnDatosCliente.
                                frmFactura33.BuscarDetalles(SqlDr.Item("idfactura"))
                                frmFactura33.arrDatosCliente = frmFactura33.fnDatosCliente(SqlDr.Item("idCliente"))
                                frmFactura33.txtCodigoCliente.Text = SqlDr.Item("RFC")
                                ' The editor gets the current server date instead of the stored
                                ' F.Fecha, so the copied document is dated now.
                                frmFactura33.txtFecha.Text = fnFechaServidor()
                                frmFactura33.cbTipoDocumento.SelectedValue = SqlDr.Item("idTipoDocumento")
                                frmFactura33.cbFormaPago.SelectedValue = SqlDr.Item("idFormaPago")
                                frmFactura33.cbMetodoPago.SelectedValue = SqlDr.Item("idMetodoPago")
                                frmFactura33.cbUsoCfdi.SelectedValue = SqlDr.Item("usoCFDi")
                                frmFactura33.cbCondicionesPago.SelectedValue = SqlDr.Item("idCondicionesPago")
                                frmFactura33.cbMoneda.SelectedValue = SqlDr.Item("idMoneda")
                                frmFactura33.txtTipoCambio.Text = SqlDr.Item("TipoCambio")

                                ' This must run after the date is set, because it parses txtFecha.
                                ' The format gives year-month-day, a literal T, then 24-hour time.
                                frmFactura33.txtFechaSat.Text = Format(CDate(frmFactura33.txtFecha.Text), "yyyy-MM-ddTHH:mm:ss")
                                ' EsCFD is recomputed from the copied document type, so the
                                ' editor's CFD handling follows the source invoice's type.
                                frmFactura33.EsCFD = fnVerificarSiEsCFD(SqlDr.Item("idTipoDocumento"))
                                frmFactura33.txtDatosEnvio.Text = SqlDr.Item("DatosEnvio")

                                frmFactura33.dgClientes.Visible = False
                                ' The dialog closes only on success. When the folio is not found
                                ' it stays open, so another folio can be tried.
                                Me.Close()
                            Else
                                ' The message uses the combo's display text, so it names the
                                ' document type that was not found.
                                datos.ShowValidationMessage(Me.cbTipoDocumento.Text + " no existe.", DatosEmpresa.Nombre)
                                frmFactura33.LimpiaTodo()

                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                frmFactura33.LimpiaTodo()
                datos.ShowErrorMessage("Error: " + ex.Message, "")
            Finally
                ' The connection is closed explicitly on every path, including the error path. The
                ' enclosing Using also disposes it.
                If sqlConn.State = ConnectionState.Open Then sqlConn.Close()
            End Try
        End Using
    End Sub

    Private Sub frmPreCargarFactura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        FillTipoDocumento(cbTipoDocumento)
    End Sub

    Public Sub New()

        ' The rounded shape and border are applied before InitializeComponent builds the designer
        ' controls.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
End Class
