Imports ClassDatos

''' <summary>
''' Elige una o varias cotizaciones sin facturar de un cliente y pasa sus renglones a la venta;
''' la venta las marca con su ticket al guardarse (vidCotiz, vidCotizacionesFacturar).
''' </summary>
Public Class frmConvertirVariasCotizacionesTicket
    Private vFormPadre As frmPuntodeVenta

    Public Sub New(ByVal FormPadre As frmPuntodeVenta)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        vFormPadre = FormPadre
        InitializeComponent()
    End Sub

    Private Sub frmConvertirVariasCotizacionesTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dgDocumentos.MultiSelect = True
        Buscar()
    End Sub

    Private Sub txtBuscar_TextChanged(sender As Object, e As EventArgs) Handles txtBuscar.TextChanged
        Buscar()
    End Sub

    Private Sub Buscar()
        Dim vSql As String = "SELECT Q.idCotizacion, Q.NumeroCotizacion as Cotizacion, Q.Fecha, Q.idCliente, C.Nombre as Cliente, isnull(Q.Total,0) as Total " &
            "FROM Cotizaciones Q Left Join Cliente C On C.idCliente = Q.idCliente WHERE Q.idEmpresa = @idEmpresa and isnull(Q.idFactura,0) = 0 and isnull(Q.Estatus,'A') = 'A' and " & fnDameFiltroBusquedaNombreCliente(txtBuscar.Text) & " ORDER BY Q.Fecha desc"
        dgDocumentos.DataSource = fnConsultaINV(vSql, "@idEmpresa", DatosEmpresa.idEmpresa)
        dgDocumentos.Columns("idCotizacion").Visible = False
        dgDocumentos.Columns("idCliente").Visible = False
    End Sub

    ''' <summary>Las cotizaciones seleccionadas deben ser del mismo cliente; sus renglones se suman a la venta.</summary>
    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If dgDocumentos.SelectedRows.Count = 0 Then
            datos.ShowErrorMessage("Seleccione las cotizaciones.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim vidCliente As String = dgDocumentos.SelectedRows(0).Cells("idCliente").Value.ToString
        For Each vRow As DataGridViewRow In dgDocumentos.SelectedRows
            If vRow.Cells("idCliente").Value.ToString <> vidCliente Then
                datos.ShowErrorMessage("Las cotizaciones deben ser del mismo cliente.", DatosEmpresa.Nombre)
                Exit Sub
            End If
        Next
        vFormPadre.arrDatosCliente = vFormPadre.fnDatosCliente(vidCliente)
        vFormPadre.txtCodigoCliente.Text = vFormPadre.arrDatosCliente(4)
        vFormPadre.dgClientes.Visible = False
        Dim vLista As String = "("
        For Each vRow As DataGridViewRow In dgDocumentos.SelectedRows
            vFormPadre.BuscarDetallesCotizacion(vRow.Cells("idCotizacion").Value)
            vLista &= vRow.Cells("idCotizacion").Value & ","
        Next
        vFormPadre.vidCotiz = dgDocumentos.SelectedRows(0).Cells("idCotizacion").Value.ToString
        vFormPadre.vidCotizacionesFacturar = vLista & ")"
        vFormPadre.ActualizaTotal()
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
