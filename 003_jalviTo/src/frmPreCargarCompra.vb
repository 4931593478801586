' Looks up a purchase by the folio typed in the dialog and copies it into the already open
' frmCompras purchase form. The query returns the purchase header for the current company,
' skipping return documents. The header values fill frmCompras' combos and text boxes, and then
' its provider data and detail lines are loaded. The dialog closes only after a match has been
' copied; otherwise frmCompras is cleared and the dialog stays open.
Imports ClassDatos

Public Class frmPreCargarCompra

    Public Sub New()
        ' The rounded 12-pixel shape and gray 2-pixel border are set before InitializeComponent
        ' runs.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' Llamada necesaria para el Diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Builds a parameterized query and reads at most one matching row. That row is pushed into
    ''' frmCompras through its public controls and methods.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim sSql As New System.Text.StringBuilder
        sSql.Append("SELECT C.idCompra,C.idEmpresa ,C.idTipoDocumento,TD.TipoDocumento,C.idProveedor")
        sSql.Append(",FolioCompra, P.Nombre as NombreProveedor,P.RFC, isnull(C.FormaPago,'') as FormaPago,isnull(C.MetodoPago,'') as MetodoPago ")
        sSql.Append(",isnull(C.Folio,'') as Folio,C.Fecha")
        sSql.Append(",isnull(C.SubTotal,0) as SubTotal,isnull(C.Descuento,0) as Descuento ")
        sSql.Append(",isnull(C.IVA,0) as IVA,isnull(C.IEPS,0) as IEPS, isnull(C.Total,0) as Total, C.Observaciones, C.Estatus ")
        ' The isnull wrappers give the combos and text boxes a value even when a column is null;
        ' idMoneda defaults to 1. Saldo is computed per row by dbo.fnComprasTotalPagado.
        sSql.Append(",C.RutaXML,C.RutaPDF,dbo.fnComprasTotalPagado(idCompra) as Saldo,isnull(C.idMoneda,1) as idMoneda  ")
        sSql.Append(",isnull(C.idTipoGasto,0) as idTipoGasto ")
        sSql.Append(",isnull(C.PorcientoUtilidad ,0) as PorcientoUtilidad , isnull(C.idAlmacen,0) as idAlmacen ")
        sSql.Append(",isnull(C.idCondicionesPago ,0) as idCondicionesPago, C.FechaVencimientoCredito ")
        sSql.Append("FROM Compras C  with (NOLOCK)  ")
        sSql.Append("INNER JOIN TipoDocumento TD  with (NOLOCK) on C.idTipoDocumento = TD.idTipoDocumento ")
        sSql.Append("LEFT OUTER JOIN Proveedor P  with (NOLOCK) on C.idProveedor = P.idproveedor ")
        ' Any document type whose name contains DEVOL is excluded, so a return sharing the folio
        ' is never loaded.
        sSql.Append("WHERE TD.TipoDocumento not like  '%DEVOL%' and  C.idEmpresa  =")
        sSql.Append("@idEmpresa")
        sSql.Append(" and c.Folio  = @Folio")

        Using conexion As New SqlClient.SqlConnection(StringConection)
            Try
                Using cmd As New SqlClient.SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = sSql.ToString
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        ' The folio text is passed as a parameter exactly as typed, so an empty
                        ' box searches for an empty folio.
                        .Parameters.AddWithValue("@Folio", txtFolioFactura.Text)
                        .Connection = conexion
                        .Connection.Open()
                        Using lector As SqlClient.SqlDataReader = .ExecuteReader()
                            ' Only the first row is read, so if several purchases share the folio
                            ' in this company, the first one returned is used.
                            lector.Read()
                            If lector.HasRows Then

                                frmCompras.btnGuardar.Enabled = True

                                ' The id box is cleared while the other header fields are copied,
                                ' and saving is enabled.
                                frmCompras.txtidCompra.Text = ""
                                frmCompras.cbTipoDocumento.SelectedValue = lector.Item("idTipoDocumento")
                                frmCompras.cbMoneda.SelectedValue = lector.Item("idMoneda")
                                frmCompras.cbFormaPago.SelectedValue = lector.Item("FormaPago")
                                frmCompras.cbMetodoPago.SelectedValue = lector.Item("MetodoPago")
                                frmCompras.cbCondicionesPago.SelectedValue = lector.Item("idCondicionesPago")
                                frmCompras.cbTipoGasto.SelectedValue = lector.Item("idTipoGasto")
                                frmCompras.txtidEmpresa.Text = DatosEmpresa.idEmpresa
                                frmCompras.txtFolio.Text = lector.Item("Folio")
                                frmCompras.txtObservaciones.Text = lector.Item("Observaciones")
                                frmCompras.txtPorcientoUtilidad.Text = lector.Item("PorcientoUtilidad")

                                ' Provider details are looked up by id through frmCompras' own
                                ' function, and the RFC fills the provider code box.
                                frmCompras.arrDatosProveedor = frmCompras.fnDatosProveedorXID(CStr(lector.Item("idProveedor")))
                                frmCompras.txtCodigoProveedor.Text = lector.Item("RFC")

                                frmCompras.cbAlmacen.SelectedValue = lector.Item("idAlmacen")

                                ' Detail lines are loaded using the idCompra of the row found
                                ' here.
                                frmCompras.BuscarDetalles(CInt(lector.Item("idCompra")))

                                Close()
                            Else
                                datos.ShowValidationMessage("Compra no existe.", DatosEmpresa.Nombre)
                                ' When no row matches, the purchase form is cleared and this
                                ' dialog stays open for another try.
                                frmCompras.LimpiaTodo()
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' Any exception shows only a generic error message and leaves the dialog open.
                datos.ShowErrorMessage("Error", "")
            Finally
                If conexion.State = ConnectionState.Open Then conexion.Close()
            End Try

        End Using
    End Sub
End Class
