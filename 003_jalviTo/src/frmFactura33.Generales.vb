Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>Motivo de descuento elegido en frmBuscarMotivoDescuento para el renglón que se agrega.</summary>
    Public vidMotivoDescuento As Integer = 0
    ''' <summary>Almacén del usuario; 0 busca en todos los almacenes.</summary>
    Private idAlmacenUsuario As Integer = 0

    Private Sub frmFactura_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtLlavePrivada.Text = DatosEmpresaCertificado.LlavePrivada
        txtRutaCertificado.Text = DatosEmpresaCertificado.RutaCertificado
        FillTipoDocumento(cbTipoDocumento)
        FillFormaPago33(cbFormaPago)
        FillMetodoPago33(cbMetodoPago)
        FillusoCFDi(cbUsoCfdi, 13)
        FillCondicionesPago(cbCondicionesPago)
        FillMonedas(cbMoneda)
        FillComisionista(cbComisionista)
        If DatosEmpresaImpuestos.IVA = "" Then fnCargarDatosEmpresaImpuestos(DatosEmpresa.idEmpresa)
        arrMoneda = fnDatosMoneda(cbMoneda.SelectedValue)
        esGas = fnVerificarSiEsGAS(DatosEmpresa.idEmpresa)
        If txtFecha.Text.Replace("/", "").Trim = "" Then txtFecha.Text = Format(fnFechaServidor(), "dd/MM/yyyy")
        cbFormaPago.SelectedValue = ContaConfiguracion.idFormaPagoDefault
        cbMetodoPago.SelectedValue = ContaConfiguracion.idMetodoPagoDefault
        cbCondicionesPago.SelectedValue = ContaConfiguracion.idCondicionesPagoDefault
        If DatosUsuario.CancelarFacturas = "0" Then btnEliminar.Enabled = False
        If Not Buscando Then cbTipoDocumento.Focus()
        ActualizaTotal()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub cbTipoDocumento_Leave(sender As Object, e As EventArgs) Handles cbTipoDocumento.Leave
        If Not Buscando Then SalirDelTipoDocumento()
    End Sub

    ''' <summary>
    ''' Prepara el encabezado para el tipo de documento elegido: tipo de comprobante, series,
    ''' fecha y los datos de pago que el tipo admite.
    ''' </summary>
    Private Sub SalirDelTipoDocumento()
        If cbTipoDocumento.SelectedValue Is Nothing Then Exit Sub
        arrMoneda = fnDatosMoneda(cbMoneda.SelectedValue)
        If txtidFactura.Text = "" Then
            txtFecha.Text = Format(fnFechaServidor(), "dd/MM/yyyy")
            txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:ss")
            If txtTipoCambio.Text = "" Then txtTipoCambio.Text = 1
        End If
        TipoComprobante = fnGetTipoComprobante(cbTipoDocumento.SelectedValue)
        TipoComprobante33 = fnGetTipoComprobante33(TipoComprobante)
        FillSeries(cbSerie, cbTipoDocumento.SelectedValue)
        EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)
        If cbSerie.Items.Count > 1 Then cbSerie.Visible = True : lblSeleccione.Visible = True Else cbSerie.Visible = False : lblSeleccione.Visible = False
        btnBuscarCliente.Enabled = True
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            cbFormaPago.SelectedValue = 0
            cbMetodoPago.SelectedValue = "0"
            cbCondicionesPago.SelectedValue = 0
            cbUsoCfdi.SelectedValue = "P01"
        Else
            cbFormaPago.SelectedValue = ContaConfiguracion.idFormaPagoDefault
            cbMetodoPago.SelectedValue = ContaConfiguracion.idMetodoPagoDefault
            cbCondicionesPago.SelectedValue = ContaConfiguracion.idCondicionesPagoDefault
        End If
        Dim vHabilita As Boolean = TipoComprobante33 <> "P"
        cbFormaPago.Enabled = vHabilita
        cbMetodoPago.Enabled = vHabilita
        cbCondicionesPago.Enabled = vHabilita
        PanelDetalle.Enabled = vHabilita
        cbUsoCfdi.Enabled = vHabilita
        btnOtrosDatos.Visible = TipoComprobante = "traslado"
    End Sub

    Private Sub btnBuscarCliente_Click(sender As Object, e As EventArgs) Handles btnBuscarCliente.Click
        If Not btnTimbrar.Enabled And Not btnGuardar.Enabled Then
            ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim objCliente As New frmClientes
        objCliente.StartPosition = FormStartPosition.CenterScreen
        objCliente.txtRFC.Text = txtCodigoCliente.Text
        objCliente.ShowDialog()
        If objCliente.txtidCliente.Text = "" Then Exit Sub
        txtCodigoCliente.Text = objCliente.txtRFC.Text
        arrDatosCliente = fnDatosCliente(objCliente.txtidCliente.Text)
        FillusoCFDi(cbUsoCfdi, txtCodigoCliente.Text.Length)
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            cbUsoCfdi.SelectedValue = "P01"
        ElseIf arrDatosCliente(30).Trim <> "0" And arrDatosCliente(30).Trim <> "" Then
            cbUsoCfdi.SelectedValue = arrDatosCliente(30)
        Else
            cbUsoCfdi.SelectedValue = ContaConfiguracion.idUsoCFDiDefault
        End If
        dgClientes.Visible = False
        cbUsoCfdi.Focus()
    End Sub

    Private Sub btnBuscarProducto_Click(sender As Object, e As EventArgs) Handles btnBuscarProducto.Click
        BuscarProductos()
        dgProductos.Visible = True
        dgProductos.BringToFront()
        dgProductos.Focus()
    End Sub

    Private Sub txtIdentificador_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtIdentificador.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            dgProductos.Focus()
        End If
    End Sub

    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        Dim vColumna As String = dgDetalle.Columns(e.ColumnIndex).Name
        If vColumna = "Eliminar" Then
            If Not btnGuardar.Enabled Then
                ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            dgDetalle.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        ElseIf vColumna = "clBtnLotes" Then
            Dim vForm As New frmFacturaDetalleLote(CInt(dgDetalle.Rows(e.RowIndex).Cells("clidProducto").Value), CStr(dgDetalle.Rows(e.RowIndex).Cells("clCantidad").Value), e.RowIndex, CStr(dgDetalle.Rows(e.RowIndex).Cells("clidProductoLotes").Value))
            vForm.StartPosition = FormStartPosition.CenterScreen
            vForm.ShowDialog()
        ElseIf vColumna = "clBtnTallas" Then
            Dim vForm As New frmFacturaDetalleTalla(CInt(dgDetalle.Rows(e.RowIndex).Cells("clidProducto").Value), CStr(dgDetalle.Rows(e.RowIndex).Cells("clCantidad").Value), e.RowIndex, CStr(dgDetalle.Rows(e.RowIndex).Cells("clidProductoTallas").Value))
            vForm.StartPosition = FormStartPosition.CenterScreen
            vForm.ShowDialog()
        ElseIf vColumna = "clComplemento" Then
            ' Complemento IEDU del concepto: alumno, CURP, nivel educativo y RVOE del renglón.
            With dgDetalle.Rows(e.RowIndex)
                vNombreAlumno = CStr(.Cells("clNombreAlumno").Value) : vCURP = CStr(.Cells("clCURP").Value)
                vnivelEducativo = CStr(.Cells("clnivelEducativo").Value) : vautRVOE = CStr(.Cells("clautRVOE").Value)
                Dim vForm As New frmComplementoIEDU33
                vForm.StartPosition = FormStartPosition.CenterScreen
                vForm.ShowDialog()
                .Cells("clNombreAlumno").Value = vNombreAlumno : .Cells("clCURP").Value = vCURP
                .Cells("clnivelEducativo").Value = vnivelEducativo : .Cells("clautRVOE").Value = vautRVOE
            End With
        ElseIf vColumna = "clInfoAduanera" Then
            ' Información aduanera del concepto: número de pedimento.
            Dim vPedimento As String = InputBox("Número de pedimento", "Información aduanera", CStr(dgDetalle.Rows(e.RowIndex).Cells("clComplementoPedimento").Value))
            If vPedimento <> "" Then dgDetalle.Rows(e.RowIndex).Cells("clComplementoPedimento").Value = vPedimento
        ElseIf vColumna = "clComplementoSAT" Then
            ' Clave de producto o servicio del SAT del concepto.
            Dim vForm As New frmCapturaClaveProdServ(dgDetalle.Rows(e.RowIndex).Cells("clidProducto").Value, dgDetalle.Rows(e.RowIndex).Cells("clProducto").Value)
            vForm.StartPosition = FormStartPosition.CenterScreen
            vForm.ShowDialog()
            If vForm.txtClaveProdServ.Text <> "" Then dgDetalle.Rows(e.RowIndex).Cells("clClaveProdServ").Value = vForm.txtClaveProdServ.Text
        ElseIf vColumna = "clBtnSeries" Then
            Dim vForm As New frmFacturaDetalleSerie(CInt(dgDetalle.Rows(e.RowIndex).Cells("clidProducto").Value), CStr(dgDetalle.Rows(e.RowIndex).Cells("clCantidad").Value), e.RowIndex, CStr(dgDetalle.Rows(e.RowIndex).Cells("clidProductoSeries").Value))
            vForm.StartPosition = FormStartPosition.CenterScreen
            vForm.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Recuerda el renglón bajo el puntero y el recuadro que el puntero debe dejar para que
    ''' Grid_MouseMove empiece a arrastrar ese renglón.
    ''' </summary>
    Private Sub Grid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgDetalle.MouseDown
        rowIndexFromMouseDown = dgDetalle.HitTest(e.X, e.Y).RowIndex
        If rowIndexFromMouseDown <> -1 Then
            Dim dragSize As Size = SystemInformation.DragSize
            dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
        Else
            dragBoxFromMouseDown = Rectangle.Empty
        End If
    End Sub

    Private Sub LimpiarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LimpiarToolStripMenuItem.Click
        If Not btnGuardar.Enabled Then Exit Sub
        dgDetalle.Rows.Clear()
        ActualizaTotal()
    End Sub

    Private Sub EliminarSeleccionadoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EliminarSeleccionadoToolStripMenuItem.Click
        If Not btnGuardar.Enabled Then Exit Sub
        For Each vRenglon As DataGridViewRow In dgDetalle.SelectedRows
            If Not vRenglon.IsNewRow Then dgDetalle.Rows.Remove(vRenglon)
        Next
        ActualizaTotal()
    End Sub

    Private Sub btnTimbrar_Click(sender As Object, e As EventArgs) Handles btnTimbrar.Click
        If txtidFactura.Text = "" Then
            ShowErrorMessage("Debe guardar el documento antes de timbrarlo.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If TipoComprobante33 = "" Then
            ShowErrorMessage("Este comprobante es versión 3.2", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' CrearSello33 firma con la llave privada del certificado vigente, escrita aquí en PEM.
        File.WriteAllText(RutaAplicacion & "pkey.key.pem", DatosEmpresaCertificado.LlavePrivada)

        Dim strXmlFile As String = txtRutaXML.Text
        Dim strCadenaOriginalXSLT As String = RutaAplicacion & "cadenaoriginal_3_3.xslt"
        If Not Directory.Exists(Path.GetDirectoryName(strXmlFile)) Then Directory.CreateDirectory(Path.GetDirectoryName(strXmlFile))

        If Not CrearArchivoXML(strXmlFile) Then
            ShowErrorMessage("Error al crear archivo XML", DatosEmpresa.Nombre)
            Exit Sub
        End If
        QuitarComplemento(strXmlFile)
        AgregarComplemento(strXmlFile)

        If TipoComprobante33 = "P" Then
            If Not TieneComplementoPagos(txtidFactura.Text.Trim) Then
                ShowErrorMessage("El comprobante de Pagos no tiene ningun pago asociado. Revise.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            AgregarComplementoPagos(strXmlFile)
            ' El espacio de nombres de pagos se declara una vez, en la raíz del comprobante.
            Dim xdoc As New XmlDocument
            xdoc.Load(strXmlFile)
            For Each xNode As XmlNode In xdoc.GetElementsByTagName("pago10:Pagos")
                For Each vAtributo As String In {"xmlns:pago10", "xsi:schemaLocation", "xmlns:xsi"}
                    If xNode.Attributes(vAtributo) IsNot Nothing Then xNode.Attributes.Remove(xNode.Attributes(vAtributo))
                Next
            Next
            xdoc.DocumentElement.SetAttribute("xmlns:pago10", "http://www.sat.gob.mx/Pagos")
            xdoc.DocumentElement.SetAttribute("schemaLocation", "http://www.w3.org/2001/XMLSchema-instance", "http://www.sat.gob.mx/cfd/3 http://www.sat.gob.mx/sitio_internet/cfd/3/cfdv33.xsd http://www.sat.gob.mx/Pagos http://www.sat.gob.mx/sitio_internet/cfd/Pagos/Pagos10.xsd")
            xdoc.Save(strXmlFile)
        End If
        If TieneDatosComercioExterior(txtidFactura.Text) > 0 Then AgregarComplementoComercioExterior(strXmlFile)

        txtCadenaOriginal.Text = GeneraCadenaOriginal33(strXmlFile, strCadenaOriginalXSLT)
        txtSelloDigital.Text = CrearSello33().Replace(vbLf, "")
        AplicarSello33(strXmlFile, txtSelloDigital.Text)

        Using cnn As New SqlConnection(StringConection)
            cnn.Open()
            Using cmd As SqlCommand = cnn.CreateCommand
                cmd.CommandText = "Update Facturas Set CadenaOriginal = @CadenaOriginal,SelloDigital = @SelloDigital Where idFactura = @idFactura"
                cmd.Parameters.AddWithValue("@CadenaOriginal", txtCadenaOriginal.Text)
                cmd.Parameters.AddWithValue("@SelloDigital", txtSelloDigital.Text)
                cmd.Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                cmd.ExecuteNonQuery()
            End Using
        End Using

        If TimbradoRALNEZO() Then
            btnMail.Enabled = True
            btnImprimir.PerformClick()
        Else
            btnMail.Enabled = False
        End If
    End Sub

    Private Function TieneComplementoPagos(ByVal id As String) As Boolean
        Using cn As New SqlConnection(StringConection)
            Using cm As New SqlCommand("SELECT Count(0) FROM FacturasComplementoPagos Where idFactura = @idFact", cn)
                cm.Parameters.AddWithValue("@idFact", id)
                cn.Open()
                Return CInt(cm.ExecuteScalar) > 0
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Suma los renglones del detalle en los totales del pie y escribe el total con letra.
    ''' Traslados y pagos muestran ceros.
    ''' </summary>
    Public Sub ActualizaTotal()
        Dim SubTotalSinDesc, Descuento, SubTotalConDesc, IVA, IEPS, RetIVA, ISR, IMCD, Total As Double
        For r As Integer = 0 To dgDetalle.Rows.Count - 1
            With dgDetalle.Rows(r)
                If .IsNewRow Then Continue For
                SubTotalSinDesc += Val(.Cells("clSubTotalSinDesc").Value)
                Descuento += Val(.Cells("clDescuento").Value)
                SubTotalConDesc += Val(.Cells("clSubTotalConDesc").Value)
                IVA += Val(.Cells("clIVA").Value)
                IEPS += Val(.Cells("clIEPS").Value)
                RetIVA += Val(.Cells("clRetencionIVA").Value)
                ISR += Val(.Cells("clISR").Value)
                IMCD += Val(.Cells("clIMCD").Value)
                Total += Val(.Cells("clTotal").Value)
            End With
        Next
        If TipoComprobante33 = "T" Or TipoComprobante33 = "P" Then
            SubTotalSinDesc = 0 : Descuento = 0 : SubTotalConDesc = 0 : IVA = 0 : IEPS = 0 : RetIVA = 0 : ISR = 0 : IMCD = 0 : Total = 0
        End If
        txtSubTotalSinDesc.Text = Format(Math.Round(SubTotalSinDesc, 2), "c")
        txtTotalDescuento.Text = Format(Math.Round(Descuento, 2), "c")
        txtSubTotalConDesc.Text = Format(Math.Round(SubTotalConDesc, 2), "c")
        txtTotalIVA.Text = Format(Math.Round(IVA, 2), "c")
        txtTotalIEPS.Text = Format(Math.Round(IEPS, 2), "c")
        txtTotalRetIVA.Text = Format(Math.Round(RetIVA, 2), "c")
        txtTotalISR.Text = Format(Math.Round(ISR, 2), "c")
        txtTotalIMCD.Text = Format(Math.Round(IMCD, 2), "c")
        txtTotal.Text = Format(Math.Round(Total, 2), "c")
        lblCantidadProductos.Text = dgDetalle.Rows.Count
        CantidadLetras()
    End Sub

    ''' <summary>
    ''' Gasolineras: cada renglón trae su subtotal (base más IEPS), IVA, IEPS, retención y el importe
    ''' cobrado como total, así que los totales son las sumas de esas columnas.
    ''' </summary>
    Private Sub ActualizaTotalGas()
        Dim SubTotal, IVA, IEPS, RetIVA, Total As Double
        For r As Integer = 0 To dgDetalle.Rows.Count - 1
            With dgDetalle.Rows(r)
                If .IsNewRow Then Continue For
                SubTotal += Val(.Cells("clSubTotalConDesc").Value)
                IVA += Val(.Cells("clIVA").Value)
                IEPS += Val(.Cells("clIEPS").Value)
                RetIVA += Val(.Cells("clRetencionIVA").Value)
                Total += Val(.Cells("clTotal").Value)
            End With
        Next
        txtSubTotalSinDesc.Text = Format(Math.Round(SubTotal, 2), "c")
        txtTotalDescuento.Text = Format(0, "c")
        txtSubTotalConDesc.Text = Format(Math.Round(SubTotal, 2), "c")
        txtTotalIVA.Text = Format(Math.Round(IVA, 2), "c")
        txtTotalIEPS.Text = Format(Math.Round(IEPS, 2), "c")
        txtTotalRetIVA.Text = Format(Math.Round(RetIVA, 2), "c")
        txtTotalISR.Text = Format(0, "c")
        txtTotalIMCD.Text = Format(0, "c")
        txtTotal.Text = Format(Math.Round(Total, 2), "c")
        lblCantidadProductos.Text = dgDetalle.Rows.Count
        CantidadLetras()
    End Sub

    Private Sub CantidadLetras()
        Dim vTotal As Double = CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))
        If ContaConfiguracion.CantidadLetrasIngles = "1" Then
            lblCantidadLetras.Text = ModuleGenerales.SpellNumber(vTotal, arrMoneda(2), arrMoneda(1)).ToUpper
        Else
            Dim NumeroTextoOBJ As New Numalet
            NumeroTextoOBJ.MascaraSalidaDecimal = "00/100 " & arrMoneda(2)
            NumeroTextoOBJ.SeparadorDecimalSalida = arrMoneda(1) & " "
            lblCantidadLetras.Text = NumeroTextoOBJ.ToCustomCardinal(vTotal).ToUpper
        End If
    End Sub

    ''' <summary>Formato de ValorUnitario en el XML con los decimales de precio configurados (6 si no hay).</summary>
    Private ReadOnly Property CantidadCerosParaFormatPrecio As String
        Get
            Dim vDecimales As Integer = 6
            If IsNumeric(ContaConfiguracion.DecimalesPrecio) AndAlso CInt(ContaConfiguracion.DecimalesPrecio) > 0 Then vDecimales = CInt(ContaConfiguracion.DecimalesPrecio)
            Return "0." & New String("0"c, vDecimales)
        End Get
    End Property

    ''' <summary>
    ''' Datos del producto en 61 posiciones. idProd es el id del producto, o el nombre del campo
    ''' de Predeterminados (VENTAS, CONSUMO) que guarda el id del producto a usar.
    ''' </summary>
    Public Function fnDatosProducto(ByVal idProd As String) As String()
        Dim arrProd(60) As String
        For j As Integer = 0 To 60
            arrProd(j) = ""
        Next
        Dim vFiltro As String = "P.idProducto = @idProd"
        If Not IsNumeric(idProd) Then vFiltro = "P.idProducto = (SELECT TOP 1 " & idProd.Replace("'", "") & " FROM Predeterminados)"
        Using conn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    cmd.CommandText = "Select idProducto,P.idEmpresa,Identificador,Producto,isnull(Precio,0) as Precio,isnull(PrecioMayorista,0) as PrecioMayorista,isnull(P.Precio3,0) as Precio3,isnull(P.Precio4,0) as Precio4,isnull(P.Precio5,0) as Precio5,idTipoProducto,P.idUnidadMedida ,isnull(UM.CLaveUnidadMedida,'') + '|' + isnull(UM.UnidadMedida,'') as UnidadMedida ,isnull(Existencia,0) as Existencia, " _
                        & "isnull(IEPS,0) as IEPS, CASE WHEN AplicaIVA < 0 THEN 0 ELSE AplicaIva END as AplicaIVA, isnull(Modelo,'') as Modelo, " _
                        & "dbo.fnControlInventario(P.idProducto) as ControlaInventario, isnull(P.Maximo,0) as Maximo, isnull(P.Minimo,0) as Minimo, " _
                        & "dbo.fnPorImporte(P.idProducto) as PorImporte, dbo.fnProductoTienePaquete(idProducto) as TienePaquete, dbo.fnProductoTieneSerie(idProducto) as TieneSerie, " _
                        & "isnull(P.PorcientoIEPS,0) as PorcientoIEPS, dbo.fnProductoTieneLote(idProducto) as TieneLote, isnull(P.ClaveProdServ,'') as ClaveProdServ, " _
                        & "isnull(P.PorcentajeDescuento,0) as PorcentajeDescuento, CASE WHEN AplicaIVA < 0 THEN 1 ELSE 0 END as Exento, isnull(UM.Estatus,'I') as EstatusUM, " _
                        & "isnull(P.PrecioCompra,0) as PrecioCompra, isnull(P.Precio6,0) as Precio6,isnull(P.Precio7,0) as Precio7,isnull(P.Precio8,0) as Precio8,isnull(P.Precio9,0) as Precio9, isnull(P.Precio10,0) as Precio10," _
                        & "isnull(P.Precio11,0) as Precio11,isnull(P.Precio12,0) as Precio12,isnull(P.Precio13,0) as Precio13, isnull(P.Precio14,0) as Precio14,isnull(P.Precio15,0) as Precio15,isnull(P.Precio16,0) as Precio16," _
                        & "isnull(P.Precio17,0) as Precio17, isnull(P.Precio18,0) as Precio18,isnull(P.Precio19,0) as Precio19,isnull(P.Precio20,0) as Precio20, isnull(P.TienePredial,0) as TienePredial, dbo.fnProductoTienePromocion(idProducto) as TienePromocion, " _
                        & "dbo.fnProductoTienePresentacion(idProducto) as TienePresentacion, isNull(P.Pedimento,'') as Pedimento, " _
                        & "(SELECT COUNT(*) FROM ProductosTallaColor PT WHERE PT.idProducto = P.idProducto) as TieneTalla " _
                        & " FROM Productos P Left outer join UnidadMedida UM On P.idUnidadMedida = UM.idUnidadMedida WHERE " & vFiltro & " and isNull(P.Estatus,'A') = 'A'"
                    If IsNumeric(idProd) Then cmd.Parameters.AddWithValue("@idProd", CInt(idProd))
                    cmd.Connection = conn
                    conn.Open()
                    Using dr As SqlDataReader = cmd.ExecuteReader
                        If dr.Read() Then
                            arrProd(0) = dr("idProducto") : arrProd(1) = dr("idEmpresa") : arrProd(2) = dr("Identificador")
                            arrProd(3) = dr("Producto") : arrProd(4) = dr("Precio") : arrProd(5) = dr("idTipoProducto")
                            arrProd(6) = dr("idUnidadMedida") : arrProd(7) = dr("UnidadMedida") : arrProd(8) = dr("PrecioMayorista")
                            arrProd(9) = dr("Existencia") : arrProd(10) = dr("IEPS") : arrProd(11) = dr("AplicaIVA")
                            arrProd(12) = dr("Modelo") : arrProd(13) = dr("Precio3") : arrProd(14) = dr("Precio4")
                            arrProd(15) = dr("Precio5") : arrProd(16) = dr("ControlaInventario") : arrProd(17) = dr("Maximo")
                            arrProd(18) = dr("Minimo") : arrProd(19) = dr("PorImporte") : arrProd(20) = dr("TienePaquete")
                            arrProd(21) = dr("TieneSerie") : arrProd(22) = dr("PorcientoIEPS") : arrProd(23) = dr("TieneLote")
                            arrProd(24) = dr("ClaveProdServ") : arrProd(25) = dr("PorcentajeDescuento") : arrProd(26) = dr("Exento")
                            arrProd(27) = dr("EstatusUM") : arrProd(28) = dr("PrecioCompra")
                            For k As Integer = 6 To 20
                                arrProd(23 + k) = dr("Precio" & k)
                            Next
                            arrProd(44) = dr("TienePredial") : arrProd(45) = dr("TienePromocion") : arrProd(46) = dr("TienePresentacion")
                            arrProd(47) = "1" : arrProd(48) = dr("Pedimento") : arrProd(49) = dr("TieneTalla")
                        End If
                    End Using
                End Using
            Catch ex As Exception
            End Try
        End Using
        If arrProd(0) = "" Then Return arrProd

        lblNombreProducto.Text = arrProd(3)
        If CDbl(arrProd(25)) <> 0 And CDbl(arrProd(25)) <= 100 Then
            txtPorcentajeDescuento.Text = arrProd(25)
        Else
            txtPorcentajeDescuento.Text = If(txtDescuento.Text = "", "0", txtDescuento.Text)
        End If
        ' La lista de precios del cliente (isMayorista) elige la columna: 0 Precio, 1 Mayorista,
        ' 2-4 Precio3-5, 5-19 Precio6-20.
        Dim vLista As Integer = CInt(Val(arrDatosCliente(20)))
        Dim precioP As Double = CDbl(arrProd(4))
        Select Case vLista
            Case 1 : precioP = CDbl(arrProd(8))
            Case 2 To 4 : precioP = CDbl(arrProd(11 + vLista))
            Case 5 To 19 : precioP = CDbl(arrProd(24 + vLista))
        End Select
        Dim TasaIVA As Double = (CDbl(DatosEmpresaImpuestos.IVA) * CInt(arrProd(11))) / 100
        If ContaConfiguracion.MostrarPreciosConImpuestos = "1" Then
            precioP = Math.Round(precioP * (1 + TasaIVA) * (1 + CDbl(arrProd(22)) / 100), 2)
        End If
        txtPrecio.Text = precioP
        arrProd(4) = precioP
        txtIVA.Text = CDbl(DatosEmpresaImpuestos.IVA) * CInt(arrProd(11))
        txtIEPS.Text = arrProd(10)
        txtPorcientoIEPS.Text = arrProd(22)
        Return arrProd
    End Function

    ''' <summary>Datos del cliente en 33 posiciones (SPBuscarClienteXID); muestra su nombre y descuento.</summary>
    Public Function fnDatosCliente(ByVal idCli As String) As String()
        Dim arrCte(32) As String
        For j As Integer = 0 To 32
            arrCte(j) = ""
        Next
        Using conn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand("SPBuscarClienteXID", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("@idCli", idCli)
                    conn.Open()
                    Using dr As SqlDataReader = cmd.ExecuteReader
                        If dr.Read() Then
                            Dim vCampos() As String = {"idCliente", "idEmpresa", "CodigoCliente", "Nombre", "RFC", "Calle", "NumeroExterior", "NumeroInterior", "Colonia", "Localidad", "Referencia", "Municipio", "Estado", "Pais", "CodigoPostal", "Contacto", "Telefonos", "email", "PaginaWeb", "DiasCredito", "isMayorista", "Saldo", "LimiteCredito", "PorcentajeDescuento", "ClaveEstado", "ClavePais", "", "idFormaPago", "idMetodoPago", "idCondicionesPago", "usoCFDi", "idComisionista", "idCanal"}
                            For j As Integer = 0 To 32
                                If vCampos(j) <> "" Then arrCte(j) = CStr(If(IsDBNull(dr(vCampos(j))), "", dr(vCampos(j))))
                            Next
                        End If
                    End Using
                End Using
            Catch ex As Exception
            End Try
        End Using
        If arrCte(0) <> "" Then
            lblNombreCliente.Text = arrCte(3)
            txtDescuento.Text = arrCte(23)
            txtidCliente.Text = arrCte(0)
        End If
        Return arrCte
    End Function

    ''' <summary>Condición SQL que exige cada palabra del texto en el nombre del cliente.</summary>
    Private Function fnDameFiltroBusquedaNombreCliente(ByVal vTexto As String) As String
        Return fnFiltroPalabras("C.Nombre", vTexto)
    End Function

    ''' <summary>Condición SQL que exige cada palabra del texto en el nombre del producto.</summary>
    Private Function fnDameFiltroBusquedaNombreProducto(ByVal vTexto As String) As String
        Return fnFiltroPalabras("P.Producto", vTexto)
    End Function

    Private Function fnFiltroPalabras(ByVal vCampo As String, ByVal vTexto As String) As String
        Dim vCondiciones As New List(Of String)
        For Each vPalabra As String In vTexto.Trim.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            vCondiciones.Add(vCampo & " like '%" & vPalabra.Replace("'", "''") & "%'")
        Next
        If vCondiciones.Count = 0 Then Return "1=1"
        Return "(" & String.Join(" and ", vCondiciones) & ")"
    End Function

    Private Function ValidaCamposDetalle() As Boolean
        If arrDatosProducto(0) = "" Then
            ShowErrorMessage("Seleccione un producto.", DatosEmpresa.Nombre)
            txtIdentificador.Focus()
            Return False
        End If
        If Not IsNumeric(txtCantidad.Text) OrElse Not IsNumeric(txtPrecio.Text) OrElse Not IsNumeric(txtPorcentajeDescuento.Text) Then
            ShowErrorMessage("Cantidad, precio y descuento deben ser números.", DatosEmpresa.Nombre)
            Return False
        End If
        If CDbl(txtPorcentajeDescuento.Text) < 0 Or CDbl(txtPorcentajeDescuento.Text) > 100 Then
            ShowErrorMessage("El porcentaje de descuento debe estar entre 0 y 100.", DatosEmpresa.Nombre)
            Return False
        End If
        Return True
    End Function

    Private Function ValidaCamposEncabezado() As Boolean
        If Not IsDate(txtFecha.Text) Then Return False
        If arrDatosCliente(0) = "" Then Return False
        If cbTipoDocumento.SelectedValue Is Nothing OrElse cbTipoDocumento.SelectedValue = 0 Then Return False
        If txtFechaSat.Text = "" Then txtFechaSat.Text = Format(Now, "yyyy-MM-ddTHH:mm:ss")
        If txtTipoCambio.Text = "" Then txtTipoCambio.Text = 1
        Return True
    End Function

    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        txtCantidad.Text = "1"
        txtPrecio.Text = "0"
        txtPorcentajeDescuento.Text = If(txtDescuento.Text = "", "0", txtDescuento.Text)
        txtIEPS.Text = "0"
        lblNombreProducto.Text = ""
        For j As Integer = 0 To arrDatosProducto.Length - 1
            arrDatosProducto(j) = ""
        Next
    End Sub

    ''' <summary>Deja la pantalla lista para un documento nuevo.</summary>
    Public Sub LimpiaTodo()
        Buscando = True
        dgDetalle.Rows.Clear()
        For j As Integer = 0 To arrDatosCliente.Length - 1
            arrDatosCliente(j) = ""
        Next
        For Each vCaja As Control In New Control() {txtidFactura, txtFolio, txtSerie, txtUUID, txtCodigoCliente, txtDatosEnvio, txtRutaXML, txtCadenaOriginal, txtSelloDigital, txtCadenaOriginalTFD, txtidCliente, txtidPAC, txtTipoRelacion, txtFacturado}
            vCaja.Text = ""
        Next
        lblNombreCliente.Text = ""
        lblEstatus.Text = ""
        txtDescuento.Text = "0"
        txtTipoCambio.Text = "1"
        LimpiaCamposDetalle()
        vidNotaVenta = 0
        vidPedido = 0
        vidCotizacionesFacturar = ""
        vidMotivoDescuento = 0
        esFacturaGlobal = 0
        DatosCFDiRelacionados = {}
        DatosComplementoLeyendasFiscales = {}
        btnGuardar.Enabled = True
        btnTimbrar.Enabled = False
        btnImprimir.Enabled = False
        btnMail.Enabled = False
        btnCobros.Enabled = False
        btnAddendas.Enabled = False
        btnComplementos.Enabled = False
        HuboCambios = False
        Buscando = False
        ActualizaTotal()
    End Sub

    ''' <summary>
    ''' Inserta el encabezado (SPInsertFactura), sus renglones y el nuevo folio en una sola
    ''' transacción. Deja en pantalla el id, serie, folio y la ruta del XML.
    ''' </summary>
    Private Function GuardarFactura() As Boolean
        Dim vSerie As String = If(cbSerie.Items.Count > 0, CStr(cbSerie.SelectedValue), "")
        Dim arrFolio() As String = fnFolioDocumento(cbTipoDocumento.SelectedValue, vSerie)
        Dim vFolio As Integer = 0
        If arrFolio(0) <> "0" Then vFolio = Math.Max(CInt(arrFolio(5)) + 1, CInt(arrFolio(4)))
        Dim vMes As String = fnMesActual(CDate(txtFecha.Text))
        If Not Directory.Exists(RutaArchivos & vMes) Then Directory.CreateDirectory(RutaArchivos & vMes)
        Dim vRutaXML As String = RutaArchivos & vMes & cbTipoDocumento.Text & "_" & DatosEmpresa.RFC & "_" & vSerie & vFolio & ".xml"
        Dim fnImporte = Function(t As String) As Double
                            Return CDbl("0" & t.Replace("$", "").Replace(",", "").Trim)
                        End Function

        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                Try
                    Dim vidFactura As Integer
                    Using cmd As New SqlCommand("SPInsertFactura", cn, tr)
                        cmd.CommandType = CommandType.StoredProcedure
                        With cmd.Parameters
                            .AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                            .AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                            .AddWithValue("@idCliente", arrDatosCliente(0))
                            .AddWithValue("@idFormaPago", CStr(cbFormaPago.SelectedValue))
                            .AddWithValue("@idMetodoPago", CStr(cbMetodoPago.SelectedValue))
                            .AddWithValue("@idCondicionesPago", Val(cbCondicionesPago.SelectedValue))
                            .AddWithValue("@Serie", vSerie)
                            .AddWithValue("@Folio", vFolio)
                            .AddWithValue("@Fecha", FechaISO(txtFecha.Text))
                            .AddWithValue("@FechaSAT", txtFechaSat.Text)
                            .AddWithValue("@SerieCertificado", DatosEmpresaCertificado.Serie)
                            .AddWithValue("@Certificado", DatosEmpresaCertificado.Certificado)
                            .AddWithValue("@CadenaOriginal", "")
                            .AddWithValue("@SelloDigital", "")
                            .AddWithValue("@PorcentajeDescuento", Val(txtDescuento.Text))
                            .AddWithValue("@SubTotalAntesDescuento", fnImporte(txtSubTotalSinDesc.Text))
                            .AddWithValue("@ImporteDescuento", fnImporte(txtTotalDescuento.Text))
                            .AddWithValue("@SubTotalConDescuento", fnImporte(txtSubTotalConDesc.Text))
                            .AddWithValue("@ImporteIVA", fnImporte(txtTotalIVA.Text))
                            .AddWithValue("@Total", fnImporte(txtTotal.Text))
                            .AddWithValue("@DatosEnvio", txtDatosEnvio.Text)
                            .AddWithValue("@Estatus", "A")
                            .AddWithValue("@TotalLetras", lblCantidadLetras.Text)
                            .AddWithValue("@ImporteIEPS", fnImporte(txtTotalIEPS.Text))
                            .AddWithValue("@ImporteRetIVA", fnImporte(txtTotalRetIVA.Text))
                            .AddWithValue("@ImporteISR", fnImporte(txtTotalISR.Text))
                            .AddWithValue("@ImporteIMCD", fnImporte(txtTotalIMCD.Text))
                            .AddWithValue("@ImporteISSH", 0)
                            .AddWithValue("@RutaXML", vRutaXML)
                            .AddWithValue("@idMoneda", Val(cbMoneda.SelectedValue))
                            .AddWithValue("@TipoCambio", Val(txtTipoCambio.Text))
                            .AddWithValue("@Facturado", 0)
                            .AddWithValue("@NumCtaPago", "")
                            .AddWithValue("@idUsuario", idUsuario)
                            .AddWithValue("@Propina", 0)
                            .AddWithValue("@LlavePrivada", DatosEmpresaCertificado.LlavePrivada)
                            .AddWithValue("@RutaCertificado", DatosEmpresaCertificado.RutaCertificado)
                            .AddWithValue("@idPAC", 3)
                            .AddWithValue("@idNotaVenta", vidNotaVenta)
                            .AddWithValue("@NotariaEscritura", "")
                            .AddWithValue("@DescripcionRetencionUno", "")
                            .AddWithValue("@ImporteRetencionUno", 0)
                            .AddWithValue("@DescripcionRetencionDos", "")
                            .AddWithValue("@ImporteRetencionDos", 0)
                            .AddWithValue("@TasaRetencionUno", 0)
                            .AddWithValue("@TasaRetencionDos", 0)
                            .AddWithValue("@idVendedor", Val(cbComisionista.SelectedValue))
                            .AddWithValue("@DescImpLocalTrasladado", txtDescripcionImpuestoLocal.Text)
                            .AddWithValue("@usoCFDi", CStr(cbUsoCfdi.SelectedValue))
                            .AddWithValue("@TipoRelacion", txtTipoRelacion.Text)
                            .AddWithValue("@TipoComprobante", TipoComprobante33)
                            .AddWithValue("@ObservacionesReceta", "")
                            .Add("@idFactura", SqlDbType.Int).Direction = ParameterDirection.Output
                        End With
                        cmd.ExecuteNonQuery()
                        vidFactura = CInt(cmd.Parameters("@idFactura").Value)
                    End Using

                    For Each vRenglon As DataGridViewRow In dgDetalle.Rows
                        If vRenglon.IsNewRow Then Continue For
                        Using cmd As New SqlCommand("INSERT INTO FacturasDetalle (idFactura,idProducto,IdentificadorProducto,DescripcionProducto,Cantidad,PrecioInicial,PrecioFinal,PorcentajeDescuento,DescuentoDetalle,ImporteIVA,IEPS,RetIVA,ISR,IMCD,ISSH,SubTotalSinDescuentoDetalle,SubTotalConDescuentoDetalle,TotalDetalle,Observaciones,nombreAlumno,CURP,nivelEducativo,autRVOE,ComplementoAduana,ComplementoFechaPedimento,ComplementoPedimento,CuentaPredial,ExistenciaFinal,idProductoSeries,idProductoLotes,idProductoTallas,PorcientoIEPS,DescImpLocalTrasladado,PorcientoIVA,PorcientoRetIVA,PorcientoISR,Exento,esPaquete,FactorExistencia,Placas,FolioHolograma,PrecioCompra,FechaInicialContrato,FechaFinalContrato) " &
                                                    "VALUES (@idFactura,@idProducto,@Identificador,@Producto,@Cantidad,@PrecioInicial,@PrecioFinal,@PorcentajeDescuento,@Descuento,@IVA,@IEPS,@RetIVA,@ISR,@IMCD,@ISSH,@SubTotalSinDesc,@SubTotalConDesc,@Total,@Observaciones,@NombreAlumno,@CURP,@nivelEducativo,@autRVOE,@ComplementoAduana,@ComplementoFechaPedimento,@ComplementoPedimento,@Predial,@ExistenciaFinal,@Series,@Lotes,@Tallas,@PorcientoIEPS,@DescImpLocal,@PorcientoIVA,@PorcientoRetIVA,@PorcientoISR,@Exento,@esPaquete,@FactorExistencia,@Placas,@FolioHolograma,@PrecioCompra,@FechaInicialContrato,@FechaFinalContrato)", cn, tr)
                            Dim c = Function(n As String) As Object
                                        Dim v As Object = vRenglon.Cells(n).Value
                                        Return If(v Is Nothing OrElse IsDBNull(v), "", v)
                                    End Function
                            Dim d = Function(n As String) As Double
                                        Return Val(CStr(c(n)).Replace("$", "").Replace(",", ""))
                                    End Function
                            With cmd.Parameters
                                .AddWithValue("@idFactura", vidFactura)
                                .AddWithValue("@idProducto", d("clidProducto"))
                                .AddWithValue("@Identificador", CStr(c("clIdentificador")))
                                .AddWithValue("@Producto", CStr(c("clProducto")))
                                .AddWithValue("@Cantidad", d("clCantidad"))
                                .AddWithValue("@PrecioInicial", d("clPrecioInicial"))
                                .AddWithValue("@PrecioFinal", d("clPrecioFinal"))
                                .AddWithValue("@PorcentajeDescuento", d("clPorcentajeDescuento"))
                                .AddWithValue("@Descuento", d("clDescuento"))
                                .AddWithValue("@IVA", d("clIVA"))
                                .AddWithValue("@IEPS", d("clIEPS"))
                                .AddWithValue("@RetIVA", d("clRetencionIVA"))
                                .AddWithValue("@ISR", d("clISR"))
                                .AddWithValue("@IMCD", d("clIMCD"))
                                .AddWithValue("@ISSH", d("clISSH"))
                                .AddWithValue("@SubTotalSinDesc", d("clSubTotalSinDesc"))
                                .AddWithValue("@SubTotalConDesc", d("clSubTotalConDesc"))
                                .AddWithValue("@Total", d("clTotal"))
                                For Each vTexto As String In {"Observaciones", "NombreAlumno", "CURP", "nivelEducativo", "autRVOE", "ComplementoAduana", "ComplementoFechaPedimento", "ComplementoPedimento", "Predial"}
                                    .AddWithValue("@" & vTexto, CStr(c("cl" & vTexto)))
                                Next
                                .AddWithValue("@ExistenciaFinal", d("clExistenciaFinal"))
                                .AddWithValue("@Series", CStr(c("clidProductoSeries")))
                                .AddWithValue("@Lotes", CStr(c("clidProductoLotes")))
                                .AddWithValue("@Tallas", CStr(c("clidProductoTallas")))
                                .AddWithValue("@PorcientoIEPS", d("clPorcientoIEPS"))
                                .AddWithValue("@DescImpLocal", CStr(c("clDescripcionImpuestoLocalTrasladado")))
                                .AddWithValue("@PorcientoIVA", d("clPorcientoIVA"))
                                .AddWithValue("@PorcientoRetIVA", d("clPorcientoRetIVA"))
                                .AddWithValue("@PorcientoISR", d("clPorcientoISR"))
                                .AddWithValue("@Exento", d("clExento"))
                                .AddWithValue("@esPaquete", d("clesPaquete"))
                                .AddWithValue("@FactorExistencia", If(d("clFactorExistencia") = 0, 1, d("clFactorExistencia")))
                                .AddWithValue("@Placas", CStr(c("clPlacasHolograma")))
                                .AddWithValue("@FolioHolograma", d("clFolioHolograma"))
                                .AddWithValue("@PrecioCompra", d("clPrecioCompra"))
                                For Each vFecha As String In {"FechaInicialContrato", "FechaFinalContrato"}
                                    .AddWithValue("@" & vFecha, If(IsDate(c("cl" & vFecha)), CObj(CDate(c("cl" & vFecha))), DBNull.Value))
                                Next
                            End With
                            cmd.ExecuteNonQuery()
                        End Using
                    Next

                    Using cmd As New SqlCommand("", cn, tr)
                        ' Las ventas descuentan existencia (las notas de crédito la regresan) y las
                        ' series vendidas quedan inactivas.
                        If vidNotaVenta = 0 Then
                            Dim vOperacion As Integer = If(TipoComprobante = "egreso", 1, -1)
                            If TipoComprobante33 <> "T" And TipoComprobante33 <> "P" Then
                                For Each vSentencia As String In ActualizaExistencias(vOperacion)
                                    cmd.CommandText = vSentencia
                                    cmd.ExecuteNonQuery()
                                Next
                                For Each vSentencia As String In ActualizaExistenciaLotes(vOperacion)
                                    cmd.CommandText = vSentencia
                                    cmd.ExecuteNonQuery()
                                Next
                                For Each vSentencia As String In ActualizaExistenciaTallas(vOperacion)
                                    cmd.CommandText = vSentencia
                                    cmd.ExecuteNonQuery()
                                Next
                            End If
                            For Each vSentencia As String In InactivarSeries(vidFactura)
                                cmd.CommandText = vSentencia
                                cmd.ExecuteNonQuery()
                            Next
                        End If
                        cmd.CommandText = "Update EmpresaFolios Set UltimoFolioUsado = @Folio Where idEmpresa = @idEmpresa and idTipoDocumento = @idTipoDocumento and isnull(Serie,'') = @Serie"
                        cmd.Parameters.AddWithValue("@Folio", vFolio)
                        cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        cmd.Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        cmd.Parameters.AddWithValue("@Serie", vSerie)
                        cmd.ExecuteNonQuery()
                        ' Las notas de venta o tickets que esta factura ampara quedan facturados y
                        ' ligados a la primera nota (vidNotaVenta), como lo deshace la cancelación.
                        If vidNotaVenta <> 0 AndAlso Not String.IsNullOrEmpty(vidNotasDeVentaFacturar) Then
                            For Each vNota As String In vidNotasDeVentaFacturar.Replace("(", "").Replace(")", "").Split(","c)
                                If Val(vNota) = 0 Then Continue For
                                cmd.Parameters.Clear()
                                cmd.CommandText = "Update Facturas Set facturado = 1, idNotaVenta = @idNotaVenta Where idFactura = @idNota"
                                cmd.Parameters.AddWithValue("@idNotaVenta", vidNotaVenta)
                                cmd.Parameters.AddWithValue("@idNota", CInt(Val(vNota)))
                                cmd.ExecuteNonQuery()
                            Next
                        End If
                        ' Las cotizaciones y el pedido convertidos quedan ligados a la factura, como lo deshace la cancelación.
                        For Each vDocumento As String In {"Cotizaciones|idCotizacion|" & vidCotizacionesFacturar, "PedidosCliente|idPedidoCliente|" & vidPedido}
                            Dim vPartes() As String = vDocumento.Split("|"c)
                            For Each vId As String In vPartes(2).Split(","c)
                                If Val(vId) = 0 Then Continue For
                                cmd.Parameters.Clear()
                                cmd.CommandText = "Update " & vPartes(0) & " Set idFactura = @idFactura Where " & vPartes(1) & " = @id"
                                cmd.Parameters.AddWithValue("@idFactura", vidFactura)
                                cmd.Parameters.AddWithValue("@id", CInt(Val(vId)))
                                cmd.ExecuteNonQuery()
                            Next
                        Next
                        If esFacturaGlobal <> 0 Then
                            cmd.Parameters.Clear()
                            cmd.CommandText = "Update Facturas Set esFacturaGlobal = 1 Where idFactura = @idFactura"
                            cmd.Parameters.AddWithValue("@idFactura", vidFactura)
                            cmd.ExecuteNonQuery()
                        End If
                    End Using
                    tr.Commit()
                    txtidFactura.Text = vidFactura
                    txtSerie.Text = vSerie
                    txtFolio.Text = vFolio
                    txtRutaXML.Text = vRutaXML
                    Return True
                Catch ex As Exception
                    tr.Rollback()
                    MessageBox.Show(ex.Message)
                    Return False
                End Try
            End Using
        End Using
    End Function

    Private Function fnFolioDocumento(ByVal idTipoDoc As Integer, ByVal vSerie As String) As String()
        Dim vFD() As String = {"0", "0", "0", "", "0", "0"}
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SPFolioDocumento", cn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                cmd.Parameters.AddWithValue("@idTipoDoc", idTipoDoc)
                cmd.Parameters.AddWithValue("@Serie", vSerie)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        vFD = New String() {dr("idEmpresaFolio"), dr("idEmpresa"), dr("idTipoDocumento"), dr("Serie"), dr("FolioInicial"), dr("UltimoFolioUsado")}
                    End If
                End Using
            End Using
        End Using
        Return vFD
    End Function

    ''' <summary>Saldo pendiente del cliente: total de sus facturas de ingreso activas menos lo cobrado.</summary>
    Private Function fnSaldoCliente(ByVal idCli As String) As Double
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("select isnull(sum(F.Total - dbo.fnFacturaTotalCobrado(F.idFactura)),0) from Facturas F, TipoDocumento TD Where F.idTipoDocumento = TD.idTipoDocumento and TD.TipoComprobante = 'ingreso' and F.Estatus = 'A' and F.idCliente = @idCliente", cn)
                cmd.Parameters.AddWithValue("@idCliente", idCli)
                cn.Open()
                Return CDbl(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>Verifica que cada componente del paquete tenga existencia para la cantidad pedida.</summary>
    Private Function fnVerificaExistenciaPaquete(ByVal vidProducto As String, ByVal vCantidad As Double) As Boolean
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT P.Producto, PP.Cantidad, isnull(P.Existencia,0) as Existencia FROM ProductoPaquete PP, Productos P WHERE PP.idProductoHijo = P.idProducto and PP.idProducto = @idProducto and dbo.fnControlInventario(P.idProducto) = 1", cn)
                cmd.Parameters.AddWithValue("@idProducto", vidProducto)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        If CDbl(dr("Existencia")) < CDbl(dr("Cantidad")) * vCantidad And ContaConfiguracion.PermiteVentaNegativos = 0 Then
                            ShowErrorMessage("No hay existencia suficiente de " & dr("Producto") & " para el paquete.", DatosEmpresa.Nombre)
                            Return False
                        End If
                    End While
                End Using
            End Using
        End Using
        Return True
    End Function

    ''' <summary>Agrega los componentes del paquete como renglones sin importe (esPaquete = -1).</summary>
    Private Sub AgregaDetallePaquete(ByVal vidProducto As String, ByVal vCantidad As Double)
        Dim arrPaquete As String() = arrDatosProducto
        Dim vHijos As New List(Of String())
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT idProductoHijo, Cantidad FROM ProductoPaquete Where idProducto = @idProducto", cn)
                cmd.Parameters.AddWithValue("@idProducto", vidProducto)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    While dr.Read()
                        vHijos.Add(New String() {dr("idProductoHijo"), dr("Cantidad")})
                    End While
                End Using
            End Using
        End Using
        For Each vHijo As String() In vHijos
            Dim arrHijo As String() = fnDatosProducto(vHijo(0))
            If arrHijo(0) = "" Then Continue For
            dgDetalle.Rows.Add(arrHijo(0), arrHijo(2), arrHijo(12), arrHijo(3), CDbl(vHijo(1)) * vCantidad, 0, 0, 0, 0, 0, 0, 0, 0, 0, arrHijo(7), 0, 0, 0, "0", "", "", "", "", "", "", "", arrHijo(48), "", "", 0, "", "", 0, "", arrHijo(24), 0, 0, 0, arrHijo(26), -1, "", "", arrHijo(47), 0, "", "0", "", 0)
        Next
        arrDatosProducto = arrPaquete
    End Sub

    Private Function ActualizaExistencias(ByVal Operacion As Integer) As ArrayList
        Dim arrSql As New ArrayList
        For Each vRenglon As DataGridViewRow In dgDetalle.Rows
            If vRenglon.IsNewRow Then Continue For
            Dim vCantidad As Double = Val(CStr(vRenglon.Cells("clCantidad").Value).Replace(",", ""))
            Dim vFactor As Double = Val(CStr(vRenglon.Cells("clFactorExistencia").Value))
            If vFactor = 0 Then vFactor = 1
            arrSql.Add("EXEC SPActualizaExistencias " & CLng(Val(vRenglon.Cells("clidProducto").Value)) & "," & (vCantidad * vFactor).ToString(Globalization.CultureInfo.InvariantCulture) & "," & Operacion & ",0.00;")
        Next
        Return arrSql
    End Function

    ''' <summary>Sentencias que mueven la existencia de los lotes capturados: "(ids);(cantidades)".</summary>
    Private Function ActualizaExistenciaLotes(ByVal Operacion As Integer) As ArrayList
        Return fnSentenciasDetalle("clidProductoLotes", "ProductosDetalle", "ExistenciaDetalle", "idProductoDetalle", Operacion)
    End Function

    Private Function ActualizaExistenciaTallas(ByVal Operacion As Integer) As ArrayList
        Return fnSentenciasDetalle("clidProductoTallas", "ProductosTallaColor", "ExistenciaTallaColor", "idProductoTallaColor", Operacion)
    End Function

    Private Function fnSentenciasDetalle(ByVal vColumna As String, ByVal vTabla As String, ByVal vCampo As String, ByVal vLlave As String, ByVal Operacion As Integer) As ArrayList
        Dim arrSql As New ArrayList
        For Each vRenglon As DataGridViewRow In dgDetalle.Rows
            If vRenglon.IsNewRow Then Continue For
            Dim vCadena As String = CStr(vRenglon.Cells(vColumna).Value)
            If String.IsNullOrEmpty(vCadena) OrElse Not vCadena.Contains(";") Then Continue For
            Dim arrPartes() As String = vCadena.Split(";"c)
            Dim arrIds() As String = arrPartes(0).Replace("(", "").Replace(")", "").Split(","c)
            Dim arrCant() As String = arrPartes(1).Replace("(", "").Replace(")", "").Split(","c)
            For i As Integer = 0 To arrIds.Length - 1
                If arrIds(i).Trim = "" Then Continue For
                arrSql.Add("UPDATE " & vTabla & " SET " & vCampo & " = isnull(" & vCampo & ",0) + " & (Val(arrCant(i)) * Operacion).ToString(Globalization.CultureInfo.InvariantCulture) & " Where " & vLlave & " = " & CLng(Val(arrIds(i))))
            Next
        Next
        Return arrSql
    End Function

    Private Function DameExistencia(ByVal idProd As Double) As Double
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Select isnull(Existencia,0) from Productos Where idProducto = @idProducto", cn)
                cmd.Parameters.AddWithValue("@idProducto", CInt(idProd))
                cn.Open()
                Return CDbl(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    Private Sub ActualizaFacturaDetalle(ByVal vSentencia As String)
        fnEjecutarQuery(vSentencia)
    End Sub

    Private Function fnTraerFolioPoliza() As Integer
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Select isnull(max(Numero),0) + 1 from Polizas", cn)
                cn.Open()
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>True si el folio de venta ya está en una factura activa con ese producto.</summary>
    Private Function fnFolioFacturado(ByVal vFolio As String, ByVal idProductoVenta As String) As Boolean
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT count(*) FROM FacturasDetalle FD, Facturas F WHERE FD.idFactura = F.idFactura and F.Estatus = 'A' and FD.idProducto = @idProducto and FD.IdentificadorProducto = @Folio", cn)
                cmd.Parameters.AddWithValue("@idProducto", idProductoVenta)
                cmd.Parameters.AddWithValue("@Folio", vFolio)
                cn.Open()
                Return CInt(cmd.ExecuteScalar()) > 0
            End Using
        End Using
    End Function

    Private Function AgregarComplementoPagos(ByVal vArchivoXML As String) As Boolean
        Return AgregarComplementoPagosVar(txtidFactura.Text, txtRutaXML.Text)
    End Function


End Class
