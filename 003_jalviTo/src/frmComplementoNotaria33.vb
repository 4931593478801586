Imports ClassDatos.datos

''' <summary>
''' Data of the notaries' complement for the invoice open in frmFacturaNotaria33: the property, the
''' operation, the seller and the buyer. Aceptar hands them to that invoice's lists, which stamping
''' turns into the complement.
''' </summary>
Public Class frmComplementoNotaria33

    Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Function Factura() As frmFacturaNotaria33
        Return fnFormaAbierta(Of frmFacturaNotaria33)()
    End Function

    Private Sub frmComplementoNotaria33_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTipoInmueble(cbTipoInmueble)
        Dim f As frmFacturaNotaria33 = Factura()
        If f Is Nothing Then Exit Sub
        If f.DatosInmuebleList IsNot Nothing AndAlso f.DatosInmuebleList.Count > 0 Then
            With f.DatosInmuebleList(0)
                cbTipoInmueble.SelectedValue = .TipoInmueble
                txtCalle.Text = .Calle : txtNoExterior.Text = .NumeroExterior : txtColonia.Text = .Colonia
                txtMunicipio.Text = .Municipio : txtEstado.Text = .Estado : txtCodigoPostal.Text = .CodigoPostal
            End With
        End If
        If f.DatosOperacionList IsNot Nothing AndAlso f.DatosOperacionList.Count > 0 Then
            With f.DatosOperacionList(0)
                txtNumInstrumentoNotarial.Text = .NumInstrumentoNotarial : txtFechaInstNotarial.Text = .FechaInstNotarial
                txtMontoOperacion.Text = .MontoOperacion : txtSubtotal.Text = .SubTotal : txtIVA.Text = .IVA
            End With
        End If
        If f.DatosEnajenanteList IsNot Nothing AndAlso f.DatosEnajenanteList.Count > 0 Then
            With f.DatosEnajenanteList(0)
                txtNombreEnajenante.Text = .Nombre : txtRFCEnajenante.Text = .RFC : txtCURPEnajenante.Text = .CURP
            End With
        End If
        If f.DatosAdquirienteList IsNot Nothing AndAlso f.DatosAdquirienteList.Count > 0 Then
            With f.DatosAdquirienteList(0)
                txtNombreAdquiriente.Text = .Nombre : txtRFCAdquiriente.Text = .RFC : txtCURPAdquiriente.Text = .CURP
            End With
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        If cbTipoInmueble.SelectedValue Is Nothing OrElse cbTipoInmueble.SelectedValue.ToString = "0" Or txtCalle.Text.Trim = "" Or txtMunicipio.Text.Trim = "" Or txtEstado.Text.Trim = "" Or txtCodigoPostal.Text.Trim = "" _
            Or txtNumInstrumentoNotarial.Text.Trim = "" Or Not IsDate(txtFechaInstNotarial.Text) Or Not IsNumeric(txtMontoOperacion.Text) Or Not IsNumeric(txtSubtotal.Text) Or Not IsNumeric(txtIVA.Text) _
            Or txtNombreEnajenante.Text.Trim = "" Or txtRFCEnajenante.Text.Trim = "" Or txtNombreAdquiriente.Text.Trim = "" Or txtRFCAdquiriente.Text.Trim = "" Then
            ShowErrorMessage("Capture los datos del inmueble, de la operación, del enajenante y del adquiriente.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim f As frmFacturaNotaria33 = Factura()
        If f IsNot Nothing Then
            Dim inm As New TDescripcionInmueble
            inm.TipoInmueble = cbTipoInmueble.SelectedValue.ToString : inm.Calle = txtCalle.Text.Trim : inm.NumeroExterior = txtNoExterior.Text.Trim
            inm.Colonia = txtColonia.Text.Trim : inm.Municipio = txtMunicipio.Text.Trim : inm.Estado = txtEstado.Text.Trim
            inm.Pais = "MEX" : inm.CodigoPostal = txtCodigoPostal.Text.Trim
            Dim op As New TDatosOperacion
            op.NumInstrumentoNotarial = txtNumInstrumentoNotarial.Text.Trim : op.FechaInstNotarial = Format(CDate(txtFechaInstNotarial.Text), "yyyy-MM-dd")
            op.MontoOperacion = txtMontoOperacion.Text.Trim : op.SubTotal = txtSubtotal.Text.Trim : op.IVA = txtIVA.Text.Trim
            Dim ena As New TDatosEnajenante
            ena.Nombre = txtNombreEnajenante.Text.Trim : ena.RFC = txtRFCEnajenante.Text.Trim.ToUpper : ena.CURP = txtCURPEnajenante.Text.Trim.ToUpper : ena.Porcentaje = "100.00"
            Dim adq As New TDatosAdquiriente
            adq.Nombre = txtNombreAdquiriente.Text.Trim : adq.RFC = txtRFCAdquiriente.Text.Trim.ToUpper : adq.CURP = txtCURPAdquiriente.Text.Trim.ToUpper : adq.Porcentaje = "100.00"
            f.DatosInmuebleList = New List(Of TDescripcionInmueble) From {inm}
            f.DatosOperacionList = New List(Of TDatosOperacion) From {op}
            f.DatosEnajenanteList = New List(Of TDatosEnajenante) From {ena}
            f.DatosAdquirienteList = New List(Of TDatosAdquiriente) From {adq}
        End If
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
