Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports ClassCFDi
Imports CrystalDecisions.CrystalReports.Engine
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Math
Imports jalviTo.ModuleGenerales
Imports Newtonsoft.Json
Imports ClassCFDiv33
Imports ClassCFDi.genCFDi
Imports jalviTo.ModuleCF
Imports System.Xml
Imports ClassDatos

Partial Public Class frmComplementoPagos33
    Inherits Telerik.WinControls.UI.ShapedForm

    Private Function GuardarDetalle(ByVal idPago As Integer) As ArrayList
        Dim sSQL As String = ""
        GuardarDetalle = New ArrayList
        Dim moneda1 As Boolean = True
        Dim TotalPagado As Double = 0

        For i As Integer = 0 To dgPagosDetalle.Rows.Count - 1
            If dgPagosDetalle.Rows(i).Cells("clMonedaDR").Value <> "MXN" Then
                TotalPagado = TotalPagado + dgPagosDetalle.Rows(i).Cells("clImpPagado").Value
            Else
                moneda1 = False
            End If
        Next i
        If moneda1 Then
            Dim tipoCambio As Double = Math.Round(1 / (Me.txtMonto.Text / TotalPagado), 6)
            Dim tPagado As Double = TotalPagado / tipoCambio
            If tPagado > txtMonto.Text Then
                tipoCambio = tipoCambio + 0.000001
            End If
            For regr As Integer = 0 To dgPagosDetalle.Rows.Count - 1
                If tipoCambio <> 1 Then
                    dgPagosDetalle.Rows(regr).Cells("clTipoCambioDR").Value = tipoCambio.ToString
                Else
                    dgPagosDetalle.Rows(regr).Cells("clTipoCambioDR").Value = 0
                End If
            Next regr
        End If


        Dim Serie As String
        Dim Folio As String
        Dim MonedaDR As String
        Dim MetodoDePagoDR As String
        Dim NumParcialidad As String
        Dim ImpSaldoAnt As String
        Dim ImpPagado As String
        Dim ImpSaldoInsoluto As String
        Dim idFacturaRelacionada As String
        Dim UUID As String
        Dim TipoCambioDR As String
        Dim idComplementoPago As String


        For i As Integer = 0 To dgPagosDetalle.Rows.Count - 1
            idComplementoPago = Me.txtidComplementoPago.Text
            idFacturaRelacionada = dgPagosDetalle.Rows(i).Cells("clidFacturaRelacionada").Value
            UUID = (dgPagosDetalle.Rows(i).Cells("clUUID")).Value
            Serie = (dgPagosDetalle.Rows(i).Cells("clSerie")).Value
            Folio = (dgPagosDetalle.Rows(i).Cells("clFolio")).Value
            MonedaDR = dgPagosDetalle.Rows(i).Cells("clMonedaDR").Value
            TipoCambioDR = dgPagosDetalle.Rows(i).Cells("clTipoCambioDR").Value
            MetodoDePagoDR = dgPagosDetalle.Rows(i).Cells("clMetodoDePagoDR").Value
            NumParcialidad = dgPagosDetalle.Rows(i).Cells("clNumParcialidad").Value
            ImpSaldoAnt = (dgPagosDetalle.Rows(i).Cells("clImpSaldoAnt")).Value
            ImpPagado = (dgPagosDetalle.Rows(i).Cells("clImpPagado")).Value
            ImpSaldoInsoluto = (dgPagosDetalle.Rows(i).Cells("clImpSaldoInsoluto")).Value


            sSQL = "INSERT INTO FacturasComplementoPagosDetalle " &
                        "(idComplementoPago " &
                        ",idFacturaRelacionada " &
                        ",UUID  " &
                        ",Serie " &
                        ",Folio " &
                        ",MonedaDR  " &
                        ",TipoCambioDR " &
                        ",idMetodoDePagoDR  " &
                        ",NumParcialidad  " &
                        ",ImpSaldoAnt " &
                        ",ImpPagado " &
                        ",ImpSaldoInsoluto) " &
                    " VALUES ( " &
                        "" & idComplementoPago & "," &  'idComplementoPago 
                            "" & idFacturaRelacionada & "," &  ',idFacturaRelacionada 
                            "'" & UUID.Replace("'", "''") & "'," &  ',UUID 
                            "'" & Serie.Replace("'", "''") & "'," &  ',Serie 
                            "'" & Folio.Replace("'", "''") & "'," &  ',Folio
                            "'" & MonedaDR.Replace("'", "''") & "'," & 'MonedaDR 
                            "" & TipoCambioDR.Replace(",", "").Replace("$", "") & "," & 'TipoCambioDR 
                            "'" & MetodoDePagoDR.Replace("'", "''") & "'," &  ',idMetodoDePagoDR 
                            "" & NumParcialidad.Replace(",", "").Replace("$", "") & "," &  ',NumParcialidad 
                            "" & ImpSaldoAnt.Replace(",", "").Replace("$", "") & "," &  ',ImpSaldoAnt 
                            "" & ImpPagado.Replace(",", "").Replace("$", "") & "," &  ',ImpPagado  
                            "" & ImpSaldoInsoluto.Replace(",", "").Replace("$", "") & ");"  ',ImpSaldoInsoluto 

            GuardarDetalle.Add(sSQL)

        Next i


    End Function

    Private Sub btnAgregarPago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarPago.Click
        If txtMonto.Text = "" Then
            txtMonto.Text = "0"
        End If
        If txtTipoCambio.Text = "" Then
            txtTipoCambio.Text = "0"
        End If


        If txtFecha.Text.Trim.Length < 16 Then
            datos.ShowErrorMessage("Teclee fecha y hora del pago.", DatosEmpresa.Nombre)
            txtFecha.Focus()
            Exit Sub
        End If

        If txtNumOperacion.Text = "" Then
            If Me.cbFormaPago.SelectedValue = "01" Then
                txtNumOperacion.Text = "Efectivo " & txtFecha.Text
            Else
                datos.ShowErrorMessage("Teclee número de operación.", DatosEmpresa.Nombre)
                txtNumOperacion.Focus()
                Exit Sub
            End If
        End If

        If txtMonto.Text = "0" Then
            datos.ShowErrorMessage("Monto no puede ser ceros", DatosEmpresa.Nombre)
            txtMonto.Focus()
            Exit Sub
        End If

        If Me.cbMoneda.SelectedValue = "0" Then
            datos.ShowErrorMessage("Debe capturar la moneda.", DatosEmpresa.Nombre)
            cbMoneda.Focus()
            Exit Sub
        End If

        If Me.cbMoneda.SelectedValue <> "MXN" And Me.txtTipoCambio.Text = 0 Then
            datos.ShowErrorMessage("El tipo de cambio NO debe ser cero.", DatosEmpresa.Nombre)
            Me.txtTipoCambio.Focus()
            Exit Sub
        End If

        Dim TotalPagado As Double = 0

        If Me.cbTipoCadenaPago.SelectedValue = "01" Then
            If Me.txtCertPago.Text = "" Then
                datos.ShowErrorMessage("Capture certificado del pago.", DatosEmpresa.Nombre)
                Me.txtCertPago.Focus()
                Exit Sub
            End If
            If Me.txtCadPago.Text = "" Then
                datos.ShowErrorMessage("Capture cadena del pago.", DatosEmpresa.Nombre)
                Me.txtCadPago.Focus()
                Exit Sub
            End If
            If Me.txtSelloPago.Text = "" Then
                datos.ShowErrorMessage("Capture sello del pago.", DatosEmpresa.Nombre)
                Me.txtSelloPago.Focus()
                Exit Sub
            End If
        End If
        For i As Integer = 0 To dgPagosDetalle.RowCount - 1
            TotalPagado = TotalPagado + Math.Round(CDbl(dgPagosDetalle.Rows(i).Cells("clImpPagado").Value), 2)
        Next i

        If Math.Round(TotalPagado, 2) > Math.Round(CDbl(Me.txtMonto.Text), 2) Then
            datos.ShowErrorMessage("El total pagado no debe ser mayor que el monto.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If dgPagosDetalle.RowCount = 0 Then
            datos.ShowErrorMessage("Debe capturar al menos un CFDI relacionado.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If GuardarPago() Then

            dgPagos.Rows.Add(Me.txtidComplementoPago.Text, Me.txtNumOperacion.Text, Me.txtMonto.Text)

            LimpiaTodo()
            txtFecha.Focus()

        Else
            datos.ShowErrorMessage("Error al guardar el pago. ", DatosEmpresa.Nombre)
        End If

    End Sub


    Private Sub dgPagos_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgPagos.CellClick
        LimpiaTodo()
        Dim idPago As Integer
        Dim I As Integer = e.RowIndex
        If I >= 0 Then
            idPago = sender.Rows(I).Cells("clidComplementoPago").Value
            Using cnn As New SqlConnection(StringConection)
                Try
                    Using comando As New SqlCommand

                        With comando
                            .CommandType = CommandType.Text

                            .CommandText = "SELECT idComplementoPago " &
                                                         " ,idFactura " &
                                                         " ,idFormaPago " &
                                                         " ,Moneda " &
                                                         " ,FechaPago " &
                                                         " ,NumOperacion " &
                                                         " ,Monto " &
                                                         " ,isnull(TipoCambio,0) as TipoCambio " &
                                                         " ,isnull(RfcEmisorCtaOrd,'') as  RfcEmisorCtaOrd " &
                                                         " ,isnull(NomBancoOrdExt,'') as NomBancoOrdExt " &
                                                         " ,isnull(CtaOrdenante,'') as CtaOrdenante " &
                                                         " ,isnull(RfcEmisorCtaBen,'') as RfcEmisorCtaBen " &
                                                         " ,isnull(CtaBeneficiario,'') as CtaBeneficiario " &
                                                         " ,isnull(TipoCadenaPago,'0') as TipoCadenaPago " &
                                                         " ,isnull(CertPago,'') as CertPago " &
                                                         " ,isnull(CadPago,'') as CadPago " &
                                                         " ,isnull(SelloPago,'') as SelloPago " &
                                                         " FROM FacturasComplementoPagos " &
                                                         " Where idComplementoPago = @idComplementoPago  "

                            .Parameters.AddWithValue("@idComplementoPago", idPago)

                            .Connection = cnn
                            If .Connection.State = ConnectionState.Closed Then
                                .Connection.Open()
                            End If

                            Dim dr As SqlDataReader = .ExecuteReader()
                            Dim fecha As Date

                            Using dr
                                While dr.Read
                                    fecha = CDate(dr("FechaPago"))
                                    txtidComplementoPago.Text = dr("idComplementoPago")
                                    Me.txtFecha.Text = Format(fecha, "dd/MM/yyyy HH:mm:ss")
                                    Me.cbFormaPago.SelectedValue = dr("idFormaPago")
                                    Me.cbMoneda.SelectedValue = dr("Moneda")
                                    Me.txtTipoCambio.Text = dr("TipoCambio")
                                    Me.txtMonto.Text = dr("Monto")
                                    Me.txtNumOperacion.Text = dr("NumOperacion")
                                    Me.txtRfcEmisorCtaOrd.Text = dr("RfcEmisorCtaOrd")
                                    Me.txtNomBancoOrdExt.Text = dr("NomBancoOrdExt")
                                    Me.txtCtaOrdenante.Text = dr("CtaOrdenante")
                                    Me.txtRfcEmisorCtaBen.Text = dr("RfcEmisorCtaBen")
                                    Me.txtCtaBeneficiario.Text = dr("CtaBeneficiario")
                                    Me.cbTipoCadenaPago.SelectedValue = dr("TipoCadenaPago")
                                    Me.txtCertPago.Text = dr("CertPago")
                                    Me.txtCadPago.Text = dr("CadPago")
                                    Me.txtSelloPago.Text = dr("SelloPago")
                                End While
                                dr.Close()

                                .CommandText = "SELECT idComplementoPagoDetalle " & _
                                            " ,idComplementoPago " & _
                                            " ,isnull(idFacturaRelacionada,0) as idFacturaRelacionada " & _
                                            " ,UUID " & _
                                            " ,isnull(Serie,'') as Serie " & _
                                            " ,Folio " & _
                                            " ,MonedaDR " & _
                                            " ,isnull(TipoCambioDR,0) as TipoCambioDR " & _
                                            " ,isnull(idMetodoDePagoDR,'0') as idMetodoDePagoDR " & _
                                            " ,isnull(NumParcialidad,0) as NumParcialidad " & _
                                            " ,isnull(ImpSaldoAnt,0) as ImpSaldoAnt " & _
                                            " ,isnull(ImpPagado,0) as ImpPagado " & _
                                            " ,isnull(ImpSaldoInsoluto,0) as ImpSaldoInsoluto " & _
                                            " FROM FacturasComplementoPagosDetalle " & _
                                            " Where idComplementoPago = @idComplementoPago1  "


                                .Parameters.AddWithValue("@idComplementoPago1", idPago)

                                .Connection = cnn
                                If .Connection.State = ConnectionState.Closed Then
                                    .Connection.Open()
                                End If
                                Me.dgPagosDetalle.RowCount = 0
                                Dim dr1 As SqlDataReader = .ExecuteReader()

                                While dr1.Read
                                    Me.dgPagosDetalle.Rows.Add(dr1("idComplementoPago"),
                                                               dr1("idFacturaRelacionada"),
                                                               dr1("UUID"),
                                                               dr1("Serie"),
                                                               dr1("Folio"),
                                                               dr1("MonedaDR"),
                                                               dr1("TipoCambioDR"),
                                                               dr1("idMetodoDePagoDR"),
                                                               dr1("NumParcialidad"),
                                                               dr1("ImpSaldoAnt"),
                                                               dr1("ImpPagado"),
                                                               dr1("ImpSaldoInsoluto"))

                                End While
                                dr1.Close()
                            End Using
                        End With
                    End Using

                Catch ex As Exception
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try
            End Using

        End If

        ActualizaTotalPagado()
    End Sub

    Private Sub cbTipoCadenaPago_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoCadenaPago.SelectedIndexChanged
        If Not Cargando Then
            If Me.cbTipoCadenaPago.SelectedValue = "0" Then
                Me.txtCertPago.Enabled = False
                Me.txtCadPago.Enabled = False
                Me.txtSelloPago.Enabled = False
            Else
                Me.txtCertPago.Enabled = True
                Me.txtCadPago.Enabled = True
                Me.txtSelloPago.Enabled = True
            End If
        End If
    End Sub

    Private Sub cbMetodoPagoDR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMetodoPagoDR.SelectedIndexChanged
        If Not Cargando Then
            Me.lblNumParcialidad.Visible = Me.cbMetodoPagoDR.SelectedValue <> "PUE"
            Me.txtNumParcialidad.Visible = Me.cbMetodoPagoDR.SelectedValue <> "PUE"
            Me.lblImpSaldoAnt.Visible = Me.cbMetodoPagoDR.SelectedValue <> "PUE"
            Me.txtImpSaldoAnt.Visible = Me.cbMetodoPagoDR.SelectedValue <> "PUE"
            Me.lblImpSaldoInsoluto.Visible = Me.cbMetodoPagoDR.SelectedValue <> "PUE"
            Me.txtImpSaldoInsoluto.Visible = Me.cbMetodoPagoDR.SelectedValue <> "PUE"
        End If
    End Sub

    Private Sub cbMoneda_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMoneda.SelectedIndexChanged
        If Not Cargando Then
            Me.lblTipoCambio.Visible = Me.cbMoneda.SelectedValue <> "MXN"
            Me.txtTipoCambio.Visible = Me.cbMoneda.SelectedValue <> "MXN"
        End If
    End Sub

    Private Sub cbMonedaDR_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMonedaDR.SelectedIndexChanged
        If Not Cargando Then
            Me.lblTipoCambioDR.Visible = Me.cbMonedaDR.SelectedValue <> "MXN"
            Me.txtTipoCambioDR.Visible = Me.cbMonedaDR.SelectedValue <> "MXN"
        End If
    End Sub

    Private Sub btnCargarXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCargarXML.Click
        Me.ListBox1.Items.Clear()
        With OpenFileDialog1
            .Filter = "Archivos XML (*.xml)|*.xml"
            .FilterIndex = 2
            .FileName = ""
        End With
        Dim Archivo As String
        Dim i As Integer

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            For Each Archivo In OpenFileDialog1.FileNames
                If Not (ListBox1.Items.Contains(Archivo)) Then
                    ListBox1.Items.Add(Archivo)
                End If
            Next
            Archivo = ""
            For i = 0 To ListBox1.Items.Count - 1
                Archivo = Me.ListBox1.Items.Item(i)
                LeeXML(Archivo)
            Next
        End If

    End Sub


    Private Sub LeeXML(ByVal RutaXML As String)
        '''LEER EL XML
        Dim Folio As String = ""
        Dim Serie As String = ""
        Dim UUID As String = ""
        Dim Total As String = ""
        Dim Moneda As String = ""
        Dim Tipo As String = ""
        Dim RFC As String = ""

        Dim xmlReader As New XmlTextReader(RutaXML)
        xmlReader.XmlResolver = Nothing
        Try

        While xmlReader.Read
            Select Case xmlReader.NodeType
                Case XmlNodeType.Element
                    If xmlReader.Name = "cfdi:Comprobante" Then
                        If xmlReader.HasAttributes Then
                            While xmlReader.MoveToNextAttribute()
                                If xmlReader.Name.ToUpper = "SERIE" Then
                                    Serie = xmlReader.Value
                                End If
                                If xmlReader.Name.ToUpper = "FOLIO" Then
                                    Folio = xmlReader.Value
                                End If


                                If xmlReader.Name.ToUpper = "TOTAL" Then
                                    Total = xmlReader.Value
                                End If
                                If xmlReader.Name.ToUpper = "MONEDA" Then
                                    Moneda = xmlReader.Value
                                End If
                                If xmlReader.Name.ToUpper = "TIPODECOMPROBANTE" Then
                                    Tipo = xmlReader.Value
                                End If
                            End While
                        End If
                    End If

                    If xmlReader.Name = "cfdi:Receptor" Then
                        If xmlReader.HasAttributes Then
                            While xmlReader.MoveToNextAttribute()
                                If xmlReader.Name.ToUpper = "RFC" Then
                                    RFC = xmlReader.Value
                                End If
                            End While
                        End If
                    End If

                    If xmlReader.Name = "tfd:TimbreFiscalDigital" Then
                        If xmlReader.HasAttributes Then
                            While xmlReader.MoveToNextAttribute()
                                If xmlReader.Name.ToUpper = "UUID" Then
                                    UUID = xmlReader.Value
                                End If
                            End While
                        End If
                    End If
                    If Folio = "" Then
                        If xmlReader.Name = "registrofiscal:CFDIRegistroFiscal" Then
                            If xmlReader.HasAttributes Then
                                While xmlReader.MoveToNextAttribute()
                                    If xmlReader.Name.ToUpper = "FOLIO" Then
                                        Folio = xmlReader.Value
                                    End If
                                End While
                            End If
                        End If
                    End If
            End Select
        End While
        Finally
            xmlReader.Close()
        End Try

        Dim idFactura As Integer
        Dim Importe As Double
        If UUID <> "" And (Tipo = "I" Or Tipo.ToUpper = "INGRESO") Then
            idFactura = DameidFactura(UUID)
            Dim TotalCobrado As Double = DameFacturaTotalCobrado(idFactura)
            If Double.IsNaN(TotalCobrado) Then
                Exit Sub
            End If
            If UUIDExiste(UUID) Then
                Exit Sub
            End If
            If TotalCobrado < Total Then
                Importe = Total - TotalCobrado
                Me.txtidFacturaRelacionada.Text = idFactura.ToString

                Me.txtFolio.Text = Folio
                Me.txtSerie.Text = Serie
                Me.txtUUID.Text = UUID
                Me.txtTotalFactura.Text = Total
                Me.txtImpPagado.Focus()
            End If
        End If

    End Sub

    Private Function DameFacturaTotalCobrado(ByVal id As Integer) As Double
        Dim resultado As Double = 0
        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using command As SqlCommand = cnn.CreateCommand()
                Dim sql As String = ""
                command.Connection = cnn
                Try
                    command.CommandText = "Select  dbo.fnFacturaTotalCobrado(idFactura) from Facturas Where idFactura = @idFactura"
                    command.Parameters.AddWithValue("@idFactura", id)
                    resultado = command.ExecuteScalar()
                Catch ex As SqlException
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    resultado = Double.NaN
                Catch ex As Exception

                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try
            End Using
        End Using
        Return resultado
    End Function

End Class
