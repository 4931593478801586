Imports System.Data.SqlClient

''' <summary>
''' Complemento de comercio exterior de la factura: datos de la operación, domicilio del
''' receptor, propietarios, destinatarios y mercancías. Se guarda en las tablas
''' FacturasComplementoComercioExterior*, de donde la factura lo toma al timbrar.
''' </summary>
Partial Public Class frmComplementoComercioExterior33
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Sub New(ByVal idFact As String, ByVal TipoComprobante As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFact = idFact
        vTipoComprob = TipoComprobante
    End Sub

    Private Shared Sub LlenarLista(ByVal vLista As ComboBox, ByVal ParamArray vValores() As String)
        Dim dt As New DataTable
        dt.Columns.Add("Clave")
        dt.Columns.Add("Descripcion")
        For Each vValor As String In vValores
            Dim vPartes() As String = vValor.Split("|"c)
            dt.Rows.Add(vPartes(0), If(vPartes.Length > 1, vPartes(0) & " " & vPartes(1), vPartes(0)))
        Next
        vLista.DataSource = dt
        vLista.DisplayMember = "Descripcion"
        vLista.ValueMember = "Clave"
    End Sub

    Private Sub frmComplementoComercioExterior33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargando = True
        LlenarLista(cbMotivoTraslado, "|", "01|Envío de mercancías facturadas con anterioridad", "02|Reubicación de mercancías propias", "03|Envío de mercancías objeto de contrato de consignación", "04|Envío de mercancías para posterior enajenación", "05|Envío de mercancías propiedad de terceros", "99|Otros")
        LlenarLista(cbClavePedimento, "A1|Importación o exportación definitiva")
        LlenarLista(cbCertificadoOrigen, "0|No funge como certificado de origen", "1|Funge como certificado de origen")
        LlenarLista(cbIncoterm, "CFR", "CIF", "CPT", "CIP", "DAF", "DAP", "DAT", "DES", "DEQ", "DDU", "DDP", "EXW", "FCA", "FAS", "FOB")
        LlenarLista(cbSubdivision, "0|No tiene subdivisión", "1|Tiene subdivisión")
        LlenarLista(cbUnidadAduana, "01|Kilo", "06|Pieza", "07|Cabeza", "08|Litro", "09|Par", "10|Kilowatt", "12|Millar", "13|Juego", "15|Caja", "16|Cajetilla", "99|Servicio")
        FillPais(cbPaisReceptor)
        FillPais(cbPaisPropietario)
        FillPais(cbPaisDestinatario)
        cbMotivoTraslado.Enabled = vTipoComprob = "T"
        TraerComplemento()
        cargando = False
    End Sub

    Private Sub TraerComplemento()
        If Val(vidFact) = 0 Then Exit Sub
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As New SqlCommand("SELECT * FROM FacturasComplementoComercioExterior WHERE idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@idFactura", CInt(Val(vidFact)))
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If Not dr.Read() Then Exit Sub
                    Dim v = Function(c As String) If(IsDBNull(dr(c)), "", CStr(dr(c)))
                    txtidComplementoComercioExterior.Text = v("idComplementoComercioExterior")
                    cbMotivoTraslado.SelectedValue = v("MotivoTraslado")
                    cbClavePedimento.SelectedValue = v("ClaveDePedimento")
                    cbCertificadoOrigen.SelectedValue = v("CertificadoOrigen")
                    txtNumeroCertificadoOrigen.Text = v("NumCertificadoOrigen")
                    txtNumeroExportadorConfiable.Text = v("NumeroExportadorConfiable")
                    cbIncoterm.SelectedValue = v("Incoterm")
                    cbSubdivision.SelectedValue = v("Subdivision")
                    txtObservaciones.Text = v("Observaciones")
                    txtTipoCambioUSD.Text = v("TipoCambioUSD")
                    txtTotalUSD.Text = v("TotalUSD")
                    txtCalleReceptor.Text = v("CalleReceptor")
                    cbPaisReceptor.SelectedValue = v("PaisReceptor")
                    FillEstados(cbEstadoReceptor, v("PaisReceptor"))
                    cbEstadoReceptor.SelectedValue = v("EstadoReceptor")
                    txtCodigoPostalreceptor.Text = v("CodigoPostalReceptor")
                End Using
            End Using
            Dim vid As Integer = CInt(Val(txtidComplementoComercioExterior.Text))
            For Each vConsulta As KeyValuePair(Of DataGridView, String) In New Dictionary(Of DataGridView, String) From {
                    {dgPropietario, "SELECT NumRegIdTribPropietario, ResidenciaFiscalPropietario FROM FacturasComplementoComercioExteriorPropietario WHERE idComplementoComercioExterior = @id"},
                    {dgDestinatario, "SELECT NumRegIdTribDestinatario, NombreDestintario, CalleDestinatario, PaisDestinatario, EstadoDestinatario, CodigoPostalDestinatario FROM FacturasComplementoComercioExteriorDestinatario WHERE idComplementoComercioExterior = @id"},
                    {dgMercancias, "SELECT NoIdentificacion, FraccionArancelaria, CantidadAduana, UnidadAduana, ValorUnitarioAduana, ValorDolares FROM FacturasComplementoComercioExteriorMercancias WHERE idComplementoComercioExterior = @id"}}
                Using cmd As New SqlCommand(vConsulta.Value, cn)
                    cmd.Parameters.AddWithValue("@id", vid)
                    Using dr As SqlDataReader = cmd.ExecuteReader()
                        While dr.Read()
                            Dim vValores(dr.FieldCount - 1) As Object
                            dr.GetValues(vValores)
                            vConsulta.Key.Rows.Add(vValores)
                        End While
                    End Using
                End Using
            Next
        End Using
    End Sub

    Private Sub cbPaisReceptor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPaisReceptor.SelectedIndexChanged
        If Not cargando AndAlso cbPaisReceptor.SelectedValue IsNot Nothing Then FillEstados(cbEstadoReceptor, CStr(cbPaisReceptor.SelectedValue))
    End Sub

    Private Sub cbPaisDestinatario_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPaisDestinatario.SelectedIndexChanged
        If Not cargando AndAlso cbPaisDestinatario.SelectedValue IsNot Nothing Then FillEstados(cbEstadoDestinatario, CStr(cbPaisDestinatario.SelectedValue))
    End Sub

    Private Sub txtImporte_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTotalUSD.KeyPress, txtValorDolares.KeyPress, txtValorUnitarioAduana.KeyPress
        NumConFracTextBox(sender, e)
    End Sub

    Private Sub btnAgregarPropietario_Click(sender As Object, e As EventArgs) Handles btnAgregarPropietario.Click
        If txtNumRegIdTribPropietario.Text.Trim = "" Then
            ShowErrorMessage("Capture el número de registro del propietario.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        dgPropietario.Rows.Add(txtNumRegIdTribPropietario.Text.Trim, cbPaisPropietario.SelectedValue)
        txtNumRegIdTribPropietario.Text = ""
    End Sub

    Private Sub btnAgregarDestinatario_Click(sender As Object, e As EventArgs) Handles btnAgregarDestinatario.Click
        If txtNombreDestinatario.Text.Trim = "" Then
            ShowErrorMessage("Capture el nombre del destinatario.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        dgDestinatario.Rows.Add(txtNumRegIdTribDestinatario.Text.Trim, txtNombreDestinatario.Text.Trim, txtCalleDestinatario.Text.Trim, cbPaisDestinatario.SelectedValue, cbEstadoDestinatario.SelectedValue, txtCodigoPostalDestinatario.Text.Trim)
        txtNumRegIdTribDestinatario.Text = "" : txtNombreDestinatario.Text = "" : txtCalleDestinatario.Text = "" : txtCodigoPostalDestinatario.Text = ""
    End Sub

    Private Sub btnAgregarDetalle_Click(sender As Object, e As EventArgs) Handles btnAgregarDetalle.Click
        If txtFraccionArancelaria.Text.Trim = "" Or Val(txtCantidadAduana.Text) = 0 Then
            ShowErrorMessage("Capture la fracción arancelaria y la cantidad en aduana.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        dgMercancias.Rows.Add(txtNoIdentificacion.Text.Trim, txtFraccionArancelaria.Text.Trim, Val(txtCantidadAduana.Text), cbUnidadAduana.SelectedValue, Val(txtValorUnitarioAduana.Text), Val(txtValorDolares.Text))
        txtNoIdentificacion.Text = "" : txtFraccionArancelaria.Text = "" : txtCantidadAduana.Text = "" : txtValorUnitarioAduana.Text = "" : txtValorDolares.Text = ""
    End Sub

    Private Sub dgPropietario_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgPropietario.CellContentClick, dgDestinatario.CellContentClick, dgMercancias.CellContentClick
        Dim dg As DataGridView = CType(sender, DataGridView)
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso dg.Columns(e.ColumnIndex).Name.StartsWith("clEliminar") Then dg.Rows.RemoveAt(e.RowIndex)
    End Sub

    ''' <summary>Toma como mercancías los renglones de la factura (identificador y cantidad).</summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        If Val(vidFact) = 0 Then Exit Sub
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT isnull(FD.IdentificadorProducto, P.Identificador) as NoIdentificacion, FD.Cantidad, FD.PrecioInicial FROM FacturasDetalle FD LEFT JOIN Productos P ON P.idProducto = FD.idProducto WHERE FD.idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@idFactura", CInt(Val(vidFact)))
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    Dim vTipoCambio As Double = Val(txtTipoCambioUSD.Text)
                    While dr.Read()
                        Dim vValor As Double = CDbl(dr("Cantidad")) * CDbl(dr("PrecioInicial"))
                        dgMercancias.Rows.Add(dr("NoIdentificacion"), "", dr("Cantidad"), cbUnidadAduana.SelectedValue, 0, If(vTipoCambio > 0, Math.Round(vValor / vTipoCambio, 2), 0))
                    End While
                End Using
            End Using
        End Using
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Val(vidFact) = 0 Then
            ShowErrorMessage("Debe guardar la factura antes de capturar el complemento.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If Val(txtTipoCambioUSD.Text) <= 0 Or Val(txtTotalUSD.Text) <= 0 Then
            ShowErrorMessage("Capture el tipo de cambio y el total en dólares.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                Using cmd As New SqlCommand("", cn, tr)
                    cmd.Parameters.AddWithValue("@idFactura", CInt(Val(vidFact)))
                    cmd.CommandText = "DELETE FROM FacturasComplementoComercioExteriorPropietario WHERE idComplementoComercioExterior IN (SELECT idComplementoComercioExterior FROM FacturasComplementoComercioExterior WHERE idFactura = @idFactura); " &
                        "DELETE FROM FacturasComplementoComercioExteriorDestinatario WHERE idComplementoComercioExterior IN (SELECT idComplementoComercioExterior FROM FacturasComplementoComercioExterior WHERE idFactura = @idFactura); " &
                        "DELETE FROM FacturasComplementoComercioExteriorMercancias WHERE idComplementoComercioExterior IN (SELECT idComplementoComercioExterior FROM FacturasComplementoComercioExterior WHERE idFactura = @idFactura); " &
                        "DELETE FROM FacturasComplementoComercioExterior WHERE idFactura = @idFactura"
                    cmd.ExecuteNonQuery()
                    cmd.CommandText = "INSERT INTO FacturasComplementoComercioExterior (idFactura, MotivoTraslado, ClaveDePedimento, CertificadoOrigen, NumCertificadoOrigen, NumeroExportadorConfiable, Incoterm, Subdivision, Observaciones, TipoCambioUSD, TotalUSD, CalleReceptor, EstadoReceptor, PaisReceptor, CodigoPostalReceptor) " &
                        "VALUES (@idFactura, @MotivoTraslado, @ClaveDePedimento, @CertificadoOrigen, @NumCertificadoOrigen, @NumeroExportadorConfiable, @Incoterm, @Subdivision, @Observaciones, @TipoCambioUSD, @TotalUSD, @CalleReceptor, @EstadoReceptor, @PaisReceptor, @CodigoPostalReceptor); SELECT SCOPE_IDENTITY()"
                    With cmd.Parameters
                        .AddWithValue("@MotivoTraslado", If(cbMotivoTraslado.Enabled, CStr(cbMotivoTraslado.SelectedValue), ""))
                        .AddWithValue("@ClaveDePedimento", CStr(cbClavePedimento.SelectedValue))
                        .AddWithValue("@CertificadoOrigen", CInt(Val(cbCertificadoOrigen.SelectedValue)))
                        .AddWithValue("@NumCertificadoOrigen", txtNumeroCertificadoOrigen.Text.Trim)
                        .AddWithValue("@NumeroExportadorConfiable", txtNumeroExportadorConfiable.Text.Trim)
                        .AddWithValue("@Incoterm", CStr(cbIncoterm.SelectedValue))
                        .AddWithValue("@Subdivision", CInt(Val(cbSubdivision.SelectedValue)))
                        .AddWithValue("@Observaciones", txtObservaciones.Text)
                        .AddWithValue("@TipoCambioUSD", Val(txtTipoCambioUSD.Text))
                        .AddWithValue("@TotalUSD", Val(txtTotalUSD.Text))
                        .AddWithValue("@CalleReceptor", txtCalleReceptor.Text.Trim)
                        .AddWithValue("@EstadoReceptor", CStr(If(cbEstadoReceptor.SelectedValue, "")))
                        .AddWithValue("@PaisReceptor", CStr(If(cbPaisReceptor.SelectedValue, "")))
                        .AddWithValue("@CodigoPostalReceptor", txtCodigoPostalreceptor.Text.Trim)
                    End With
                    Dim vid As Integer = CInt(cmd.ExecuteScalar())
                    GuardarRenglones(cmd, vid, dgPropietario, "INSERT INTO FacturasComplementoComercioExteriorPropietario (idComplementoComercioExterior, NumRegIdTribPropietario, ResidenciaFiscalPropietario) VALUES (@id, @c0, @c1)")
                    GuardarRenglones(cmd, vid, dgDestinatario, "INSERT INTO FacturasComplementoComercioExteriorDestinatario (idComplementoComercioExterior, NumRegIdTribDestinatario, NombreDestintario, CalleDestinatario, PaisDestinatario, EstadoDestinatario, CodigoPostalDestinatario) VALUES (@id, @c0, @c1, @c2, @c3, @c4, @c5)")
                    GuardarRenglones(cmd, vid, dgMercancias, "INSERT INTO FacturasComplementoComercioExteriorMercancias (idComplementoComercioExterior, NoIdentificacion, FraccionArancelaria, CantidadAduana, UnidadAduana, ValorUnitarioAduana, ValorDolares) VALUES (@id, @c0, @c1, @c2, @c3, @c4, @c5)")
                    txtidComplementoComercioExterior.Text = vid
                End Using
                tr.Commit()
            End Using
        End Using
        ShowValidationMessage("Complemento guardado.", DatosEmpresa.Nombre)
        Me.Close()
    End Sub

    ''' <summary>Inserta cada renglón de la rejilla; @c0.. son sus columnas de datos en orden.</summary>
    Private Shared Sub GuardarRenglones(ByVal cmd As SqlCommand, ByVal vid As Integer, ByVal dg As DataGridView, ByVal vInsert As String)
        cmd.CommandText = vInsert
        For Each r As DataGridViewRow In dg.Rows
            If r.IsNewRow Then Continue For
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@id", vid)
            Dim k As Integer = 0
            For Each c As DataGridViewColumn In dg.Columns
                If TypeOf c Is DataGridViewButtonColumn Then Continue For
                cmd.Parameters.AddWithValue("@c" & k, If(r.Cells(c.Index).Value, ""))
                k += 1
            Next
            cmd.ExecuteNonQuery()
        Next
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
