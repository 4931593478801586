Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' Search of the company's quotes by number or customer. The quote picked is loaded, header and
''' lines, into the quote form, where it can be changed (while not invoiced), printed, mailed or
''' given advance payments.
''' </summary>
Public Class frmBuscarCotizacion

    ''' <summary>The glass quote form that opened the search, which then loads the quote itself; otherwise the quote form does.</summary>
    Public Destino As frmCotizacionesCristal

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmBuscarCotizacion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnBuscar.PerformClick()
    End Sub

    Private Sub txtBuscar_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBuscar.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Try
            Dim t As New DataTable
            Using cnn As New SqlConnection(StringConection)
                Using da As New SqlDataAdapter("SELECT C.idCotizacion, C.NumeroCotizacion, C.Fecha, C.NombreCliente, C.Total, " &
                        "CASE WHEN ISNULL(C.idFactura,0) = 0 THEN 'NO' ELSE 'SI' END AS Facturada FROM Cotizaciones C " &
                        "WHERE C.idEmpresa = @idEmpresa AND (@Buscar = '' OR C.NombreCliente LIKE @Like OR CONVERT(varchar(20), C.NumeroCotizacion) = @Buscar) " &
                        "ORDER BY C.NumeroCotizacion DESC", cnn)
                    da.SelectCommand.Parameters.AddWithValue("@idEmpresa", Val(DatosEmpresa.idEmpresa))
                    da.SelectCommand.Parameters.AddWithValue("@Buscar", txtBuscar.Text.Trim)
                    da.SelectCommand.Parameters.AddWithValue("@Like", "%" & txtBuscar.Text.Trim & "%")
                    da.Fill(t)
                End Using
            End Using
            dgCotizaciones.DataSource = t
            dgCotizaciones.Columns("idCotizacion").Visible = False
            dgCotizaciones.Columns("Total").DefaultCellStyle.Format = "c"
            dgCotizaciones.Columns("NombreCliente").Width = 300
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click, dgCotizaciones.CellDoubleClick
        If dgCotizaciones.CurrentRow Is Nothing Then
            datos.ShowErrorMessage("Debe seleccionar una cotización.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If Destino IsNot Nothing Then
            Destino.CargarCotizacion(CInt(dgCotizaciones.CurrentRow.Cells("idCotizacion").Value))
        Else
            CargarCotizacion(CInt(dgCotizaciones.CurrentRow.Cells("idCotizacion").Value))
        End If
        Me.Close()
    End Sub

    ''' <summary>Fills the quote form with the quote's header, its customer, its lines and what has been paid on it.</summary>
    Private Sub CargarCotizacion(ByVal idCotizacion As Integer)
        Dim t As New DataTable
        Using cnn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter("SELECT C.*, ISNULL(CL.RFC,'') AS RFC, dbo.fnCotizacionTotalCobrado(C.idCotizacion) AS Pagado, " &
                    "ISNULL(F.Serie,'') AS SerieFactura, ISNULL(F.Folio,0) AS FolioFactura FROM Cotizaciones C LEFT JOIN Cliente CL ON CL.idCliente = C.idCliente " &
                    "LEFT JOIN Facturas F ON F.idFactura = C.idFactura WHERE C.idCotizacion = @id", cnn)
                da.SelectCommand.Parameters.AddWithValue("@id", idCotizacion)
                da.Fill(t)
            End Using
        End Using
        If t.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = t.Rows(0)
        Dim Texto = Function(c As String) If(IsDBNull(r(c)), "", CStr(r(c)))
        Dim f As frmCotizaciones = frmCotizaciones
        f.txtidCotizacion.Text = CStr(idCotizacion)
        f.txtNumeroCotizacion.Text = Texto("NumeroCotizacion")
        If Not IsDBNull(r("Fecha")) Then f.txtFecha.Text = Format(CDate(r("Fecha")), "dd/MM/yyyy")
        f.txtCodigoCliente.Text = Texto("RFC")
        f.arrDatosCliente = f.fnDatosCliente(Texto("idCliente"))
        f.dgClientes.Visible = False
        f.txtNombreCliente.Text = Texto("NombreCliente")
        f.txtDescuento.Text = CStr(Val(Texto("PorcentajeDescuento")))
        f.txtObservaciones.Text = Texto("Observaciones")
        f.txtRutaPDF.Text = Texto("RutaPDF")
        f.txtFolioInternoPresupuesto.Text = Texto("FolioInternoPresupuesto")
        f.txtDirectorioObra.Text = Texto("DirectorioObra")
        f.cbMoneda.SelectedValue = CInt(Val(If(Texto("idMoneda") = "", "1", Texto("idMoneda"))))
        f.cbComisionista.SelectedValue = CInt(Val(Texto("idVendedor")))
        f.cbCanal.SelectedValue = CInt(Val(Texto("idCanal")))
        f.chkImprimirClave.Checked = Val(Texto("ImprimirClave")) <> 0
        f.chlImprimirModelo.Checked = Val(Texto("ImprimirModelo")) <> 0
        f.lblFacturado.Text = If(Val(Texto("idFactura")) = 0, "NO Facturada", "Facturada " & Texto("SerieFactura") & " " & Texto("FolioFactura"))
        f.lblSaldo.Text = Format(CDbl(r("Pagado")), "c")
        f.BuscarDetalles(idCotizacion)
        f.btnImprimir.Enabled = True
        f.btnAnticipos.Enabled = True
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
