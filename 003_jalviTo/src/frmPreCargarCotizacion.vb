' Looks up a quotation by the number typed in txtFolioCotizacion, limited to the current company,
' and copies its header data into the default instance of frmCotizaciones. The query joins
' quotations to their client, and to an invoice only when one is linked. If a row is found, the
' quotation form is filled, its detail lines are loaded and this dialog closes. If no row is
' found, or any exception occurs, frmCotizaciones is cleared with LimpiaTodo.
Imports System.Data.SqlClient
Imports ClassDatos.datos

Imports System.Text
Public Class frmPreCargarCotizacion

    Public Sub New()
        MyBase.New()
        ' The rounded shape with radius 12 and the gray 2-pixel border are set before
        ' InitializeComponent runs.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Dim sbConsulta As New StringBuilder
        sbConsulta.Append("SELECT F.idCotizacion,F.idEmpresa ,F.idCliente, FC.Serie, FC.Folio")
        sbConsulta.Append(",F.NombreCliente,C.RFC")
        sbConsulta.Append(", cast(F.NumeroCotizacion as varchar(20))  as NumeroCotizacion,F.Fecha")
        sbConsulta.Append(",F.PorcentajeDescuento")
        sbConsulta.Append(",F.SubTotalAntesDescuento,F.ImporteDescuento, isnull(F.idFactura, 0) as idFactura")
        ' When Total is null it is rebuilt from the other amounts, e.g. 100 - 10 + 14.40 gives
        ' 104.40. The ISNULL defaults keep the later reads from receiving DBNull.
        sbConsulta.Append(",F.ImporteIVA,isnull(F.Total, F.SubTotalAntesDescuento - F.ImporteDescuento + F.ImporteIVA)  as Total,F.Observaciones, F.RutaPDF, isnull(F.Costo,0) as Costo, isnull(F.ImporteIEPS,0) as ImporteIEPS ")
        sbConsulta.Append(",isnull(F.ImprimirModelo,0) as ImprimirModelo,isnull(F.ImprimirClave,0) as ImprimirClave ,isnull(F.idMoneda,1) as idMoneda   ")

        sbConsulta.Append("FROM Cotizaciones F  with (NOLOCK) ")
        sbConsulta.Append("inner join Cliente C  with (NOLOCK) on  F.idCliente = C.idCliente ")
        sbConsulta.Append("left outer join Facturas FC  with (NOLOCK) on  FC.idFactura = F.idFactura  ")
        ' The company id is concatenated into the SQL text, while the quotation number is sent as
        ' the @NumeroCotizacion parameter.
        sbConsulta.Append("WHERE F.idEmpresa  = ")
        sbConsulta.Append(DatosEmpresa.idEmpresa)
        sbConsulta.Append(" AND F.NumeroCotizacion = @NumeroCotizacion")

        Using cnnConexion As New SqlConnection(StringConection)
            Try
                Using SqlCmd As New SqlCommand
                    With SqlCmd
                        .CommandType = CommandType.Text
                        .CommandText = sbConsulta.ToString
                        .Parameters.AddWithValue("@NumeroCotizacion", txtFolioCotizacion.Text.Trim)
                        .Connection = cnnConexion
                        .Connection.Open()
                        Using reader = .ExecuteReader

                            ' Read is called before HasRows, so only the first matching row is
                            ' used.
                            reader.Read()
                            If reader.HasRows Then
                                frmCotizaciones.btnGuardar.Enabled = True
                                frmCotizaciones.txtidEmpresa.Text = DatosEmpresa.idEmpresa

                                frmCotizaciones.txtDescuento.Text = reader("PorcentajeDescuento").ToString()
                                ' Client data comes from frmFactura33.fnDatosCliente, keyed by the
                                ' quotation's idCliente.
                                frmCotizaciones.arrDatosCliente = frmFactura33.fnDatosCliente(reader("idCliente"))
                                frmCotizaciones.txtCodigoCliente.Text = reader("RFC")
                                ' The date shown is the server's current date, not the quotation's
                                ' stored Fecha.
                                frmCotizaciones.txtFecha.Text = ModuleGenerales.fnFechaServidor
                                frmCotizaciones.cbMoneda.SelectedValue = reader("idMoneda")
                                frmCotizaciones.txtObservaciones.Text = reader("Observaciones").ToString()
                                frmCotizaciones.txtNombreCliente.Text = reader("NombreCliente")
                                frmCotizaciones.txtCosto.Text = reader("Costo")

                                ' ImprimirClave and ImprimirModelo default to 0 in the query, so a
                                ' null leaves the box unchecked.
                                frmCotizaciones.chkImprimirClave.Checked = reader("ImprimirClave")
                                frmCotizaciones.chlImprimirModelo.Checked = reader("ImprimirModelo")

                                frmCotizaciones.dgClientes.Visible = False
                                ' Detail lines are loaded by the quotation's internal id, not by
                                ' the typed number.
                                frmCotizaciones.BuscarDetalles(reader("idCotizacion"))
                                Me.Close()
                            Else

                                ShowValidationMessage("Cotización no existe.", DatosEmpresa.Nombre)
                                frmCotizaciones.LimpiaTodo()

                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                ' Clearing the form here keeps partly copied data from staying on screen.
                frmCotizaciones.LimpiaTodo()
                ShowErrorMessage("Error: " & ex.Message, "")
            Finally
                ' The connection is closed explicitly here, and the Using block disposes it as
                ' well.
                If (cnnConexion.State = ConnectionState.Open) Then
                    cnnConexion.Close()
                End If
            End Try
            sbConsulta = Nothing
        End Using
    End Sub
End Class
