Imports System.IO
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports ClassCFDi_RALNEZO_V32.cECFDv32

Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtSelloDigital As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents txtSerie As TextBox
    Friend WithEvents txtFolio As TextBox
    Friend WithEvents txtUUID As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents btnMail As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtCadenaOriginalTFD As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents clIEPS As DataGridViewTextBoxColumn
    Friend WithEvents clIVA As DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIVA As DataGridViewTextBoxColumn
    Friend WithEvents clExento As DataGridViewTextBoxColumn

    Private TieneTicket As Boolean
    Dim imagen As Bitmap

    Private Function dameTotalTrasladadosGasolina() As Double
        '-----------------------------------------------------------
        'Se usa para obtener el valor total de los traslados 
        'de la gasolina
        '-----------------------------------------------------------
        Dim dTot As Double = 0
        For indice As Integer = 0 To dgDetalle.Rows.Count - 1
            'Verificamos si hay que calcular el IVA
            If CInt(dgDetalle.Rows(indice).Cells("clExento").Value) = 0 Then
                dTot = dTot + CDbl(dgDetalle.Rows(indice).Cells("clIVA").Value)
            End If
        Next
        If dTot >= 0 Then
            Return dTot
        Else
            Return -1
        End If
    End Function

    Private Function dameTotalTrasladados() As Double
        '-----------------------------------------------------------
        'Se usa para obtener el valor total de los traslados 
        '-----------------------------------------------------------
        Dim dTot As Double = 0
        Dim dTotIEPS As Double = 0.0
        For indice As Integer = 0 To dgDetalle.Rows.Count - 1
            'Verificamos si hay que calcular el IVA
            If CInt(dgDetalle.Rows(indice).Cells("clExento").Value) = 0 Then
                dTot = dTot + CDbl(dgDetalle.Rows(indice).Cells("clIVA").Value)
            End If
            dTotIEPS = dTotIEPS + CDbl(dgDetalle.Rows(indice).Cells("clIEPS").Value)
        Next
        If dTot >= 0 Or dTotIEPS > 0 Then
            Return dTot + dTotIEPS
        Else
            Return -1
        End If
    End Function

    Private Function dameImporteIVA(ByVal Tasa As Double) As Double
        '-----------------------------------------------------------
        'Se usa para obtener el valor total de los traslados 
        '-----------------------------------------------------------
        Dim dTot As Double = 0.0
        For indice As Integer = 0 To dgDetalle.Rows.Count - 1
            'Verificamos si hay que calcular el IVA
            If CInt(dgDetalle.Rows(indice).Cells("clExento").Value) = 0 And CDbl(dgDetalle.Rows(indice).Cells("clPorcientoIVA").Value) = Tasa Then
                dTot = dTot + CDbl(dgDetalle.Rows(indice).Cells("clIVA").Value)
            End If
        Next
        If dTot >= 0 Then
            Return dTot
        Else
            Return -1
        End If
    End Function

    Private Function InactivarSeries(ByVal idFact As String) As ArrayList
        '-------------------------------------------------
        'Inactiva la serie del producto
        '-------------------------------------------------
        Dim sQry As String = ""
        Dim arrCad As New ArrayList
        For indice As Integer = 0 To dgDetalle.Rows.Count - 1
            Dim cad As String = CStr(dgDetalle.Rows(indice).Cells("clidProductoSeries").Value)
            If cad <> "" And cad <> "()" Then
                sQry = "UPDATE ProductosDetalle SET ACTIVO=0, idFactura=" & idFact & " WHERE idProductoDetalle in " & cad
                arrCad.Add(sQry)
            End If
        Next
        Return arrCad
    End Function

    Private Function ActivarSeries() As ArrayList
        '-------------------------------------------------
        'Activa la serie del producto
        '-------------------------------------------------
        Dim sQry As String = ""
        Dim arrCad As New ArrayList
        For indice As Integer = 0 To dgDetalle.Rows.Count - 1
            Dim cad As String = CStr(dgDetalle.Rows(indice).Cells("clidProductoSeries").Value)
            If cad <> "" And cad <> "()" Then
                sQry = "UPDATE ProductosDetalle SET ACTIVO=1, idFactura='' WHERE idProductoDetalle in " & cad
                arrCad.Add(sQry)
            End If
        Next
        Return arrCad

    End Function

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        If arrDatosCliente(0) <> "" And Not TieneTicket And btnTimbrar.Enabled Then
            If MessageBox.Show("Existe un documento en proceso. ¿Seguro desea continuar?", "Nuevo documento", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                LimpiaTodo()
            Else
                Exit Sub
            End If
        Else
            LimpiaTodo()
        End If
        cbTipoDocumento.Focus()
        If TieneTicket Then
            cbTipoDocumento.SelectedIndex = cbTipoDocumento.FindStringExact("TICKET")
            txtIdentificador.Focus()
        End If
        If DatosUsuario.CancelarFacturas = "0" Then btnEliminar.Enabled = False

    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        'Se usa para buscar el XML 
        Me.Enabled = False
        Buscando = True
        If txtUUID.Text.Length > 0 Then
            btnTimbrar.Enabled = False
            btnCobros.Enabled = True
        End If

        Dim x As New frmBuscarFactura33

        x.StartPosition = FormStartPosition.CenterScreen
        x.ShowDialog()
        x.Dispose()
        x = Nothing
        GC.Collect()
        btnOtrosDatos.Visible = TipoComprobante = "traslado"
        Buscando = False
        Me.Enabled = True
    End Sub

    Private Sub opHuboCambios(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChanged, txtDatosEnvio.TextChanged, dgDetalle.RowsAdded
        'Procedimiento para detectar que hubieron cambios en la pantalla
        If Not Buscando Then
            HuboCambios = True
        End If
    End Sub

    Private Function fnSerieVigente() As String
        '---------------------------------------------------
        'Función para buscar el folio vigente de la serie
        '---------------------------------------------------
        Using sConn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT top 1 isnull(Serie,'') as Serie FROM EmpresaFolios where idtipodocumento=3 and idempresa=@idEmpresa"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Connection = sConn
                        .Connection.Open()
                        Using drd As SqlDataReader = .ExecuteReader
                            drd.Read()
                            If drd.HasRows Then
                                Return drd.Item("Serie")
                            Else
                                Return ""
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                Throw
            Finally
                If sConn.State = ConnectionState.Open Then sConn.Close()

            End Try
        End Using
    End Function

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        '-------------------------------------------------
        'Se usa para imprimir el documento
        '-------------------------------------------------
        If Not String.IsNullOrEmpty(txtidFactura.Text) Then
            'Si ha sido actualizada la factura y tenemos activo la bandera de sincronizado con la nube
            If ContaConfiguracion.BaseDatosNube = "1" Then
                Try
                    Dim urlImagenesNube, rutaImagenes, rutaXMLN, rutaPDFN As String
                    rutaXMLN = txtRutaXML.Text
                    rutaPDFN = rutaXMLN.Replace(".xml", ".pdf")

                    urlImagenesNube = rutaXMLN.Replace("\", "/").Replace("C:", "ftp:\\archivos.example:82")
                    rutaImagenes = rutaPDFN.Replace("\", "/").Replace("C:", "ftp:\\archivos.example:82")
                    My.Computer.Network.DownloadFile(urlImagenesNube, rutaXMLN, "<USUARIO_FTP>", "<PASSWORD_FTP>", False, 100000, True)
                    My.Computer.Network.DownloadFile(rutaImagenes, rutaPDFN, "<USUARIO_FTP>", "<PASSWORD_FTP>", False, 100000, True)
                    If File.Exists(rutaPDFN) Then
                        Process.Start(rutaPDFN)
                        Exit Sub
                    End If
                Catch ex As Exception

                End Try
                Dim mesActual As String = fnMesActual(CDate(txtFecha.Text))
                Dim rutaFichero As String = ""
                EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)
                rutaFichero = txtRutaXML.Text.Replace(".xml", ".pdf")
                If EsCFD And txtUUID.Text.Length = 0 Then
                    rutaFichero = ""
                End If
                Dim sCFD As String = RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"
                Dim vnTipoDoc As String = UCase(cbTipoDocumento.Text)
                If vnTipoDoc.Contains("NOTA DE VENTA") Or vnTipoDoc.Contains("REMISION") Or vnTipoDoc = "COMPROBANTE" Or vnTipoDoc = "TICKET" Then
                    txtCadenaOriginalTFD.Text = ""
                Else
                    'Si ya tiene el UUID tomamos la cadena original del XML
                    If txtUUID.Text <> "" Then
                        txtCadenaOriginalTFD.Text = GeneraCadenaOriginalTFD(txtRutaXML.Text, sCFD)
                    Else
                        txtCadenaOriginalTFD.Text = ""
                    End If
                End If
                'Actualizamos los datos de la cadena original del comprobante
                Dim sSql As String
                Using cn As New SqlClient.SqlConnection(StringConection)
                    cn.Open()
                    Using cmd As SqlClient.SqlCommand = cn.CreateCommand
                        Try

                            With cmd
                                .Connection = cn
                                .CommandType = CommandType.Text
                                .CommandText = "Update Facturas Set CadenaOriginalTFD = @CadenaOriginalTFD Where idFactura = @idFactura"
                                .Parameters.AddWithValue("@CadenaOriginalTFD", txtCadenaOriginalTFD.Text)
                                .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                                .ExecuteNonQuery()
                            End With
                            If txtUUID.Text <> "" Then
                                sSql = txtSelloDigital.Text
                                If sSql.Length > 8 Then
                                    sSql = Strings.Right(sSql, 8)
                                End If
                                generaImagenEncoder(arrDatosCliente(4), txtTotal.Text.Replace("$", "").Replace(",", ""), txtUUID.Text, sSql)
                                guardaarchivoEnBD(imagen, CInt(txtidFactura.Text))
                            End If
                        Catch ex As Exception
                            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                            Exit Sub
                        Finally
                            If cn.State = ConnectionState.Open Then cn.Close()
                        End Try
                    End Using
                End Using
                Dim fImp As New frmImprimirFactura33(txtidFactura.Text, rutaFichero, EsCFD)
                fImp.StartPosition = FormStartPosition.CenterScreen
                fImp.ShowDialog()
                fImp.Dispose()
                fImp = Nothing
                GC.Collect()
                btnMail.Enabled = True
                If EsCFD And rutaFichero <> "" Then
                    MsgBox("Archivo PDF creado en " & rutaFichero)
                    ModuleGenerales.EnviarArchivoFTP(rutaFichero, rutaFichero.Replace("\", "/").Replace("C:", ""))
                End If

            Else
                Dim mesActual As String = fnMesActual(CDate(txtFecha.Text))
                Dim rutaFichero As String = ""

                EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)

                If cbTipoDocumento.Text.ToUpper.Contains("REMISION") Then
                    If Not Directory.Exists(RutaAplicacion & "ArchivosPDF\" & mesActual) Then Directory.CreateDirectory(RutaAplicacion & "ArchivosPDF\" & mesActual)
                    rutaFichero = RutaAplicacion & "ArchivosPDF\" & mesActual & "\" & cbTipoDocumento.Text & "_" & DatosEmpresa.RFC & "_" & txtSerie.Text & txtFolio.Text & ".pdf"
                Else
                    rutaFichero = txtRutaXML.Text.Replace(".xml", ".pdf")
                End If
                If EsCFD And txtUUID.Text.Length = 0 Then
                    rutaFichero = ""
                End If

                If File.Exists(rutaFichero) And EsCFD Then
                    Process.Start(rutaFichero)
                    Exit Sub
                Else
                    Dim sCFD As String = RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"
                    Dim tipoDoc As String = UCase(cbTipoDocumento.Text)
                    If (tipoDoc.Contains("NOTA DE VENTA") Or tipoDoc.Contains("REMISION") Or tipoDoc = "COMPROBANTE" Or tipoDoc = "TICKET") And DatosEmpresa.RFC <> "AAAA000101AA1" Then
                        txtCadenaOriginalTFD.Text = ""
                    Else
                        If txtUUID.Text <> "" Then
                            txtCadenaOriginalTFD.Text = GeneraCadenaOriginalTFD(txtRutaXML.Text, sCFD)
                        Else
                            txtCadenaOriginalTFD.Text = ""
                        End If
                    End If

                    'Actualizamos los datos de la cadena original del comprobante
                    Using cn As New SqlClient.SqlConnection(StringConection)
                        cn.Open()
                        Using cmd As SqlClient.SqlCommand = cn.CreateCommand
                            Try
                                Dim sSql As String
                                With cmd
                                    .Connection = cn
                                    .CommandType = CommandType.Text
                                    .CommandText = "Update Facturas Set CadenaOriginalTFD = @CadenaOriginalTFD Where idFactura = @idFactura"
                                    .Parameters.AddWithValue("@CadenaOriginalTFD", txtCadenaOriginalTFD.Text)
                                    .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                                    .ExecuteNonQuery()
                                End With

                                If txtUUID.Text <> "" Then
                                    sSql = txtSelloDigital.Text
                                    If sSql.Length > 8 Then
                                        sSql = Strings.Right(sSql, 8)
                                    End If
                                    generaImagenEncoder(arrDatosCliente(4), txtTotal.Text.Replace("$", "").Replace(",", ""), txtUUID.Text, sSql)
                                    guardaarchivoEnBD(imagen, CInt(txtidFactura.Text))
                                End If
                            Catch ex As Exception
                                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                                Exit Sub
                            Finally
                                If cn.State = ConnectionState.Open Then cn.Close()
                            End Try
                        End Using
                    End Using

                    esGas = fnVerificarSiEsGAS(DatosEmpresa.idEmpresa)
                    If esGas Then
                        Dim fImp As New frmImprimirFacturaGAS33(txtidFactura.Text, rutaFichero, EsCFD)
                        fImp.StartPosition = FormStartPosition.CenterScreen
                        fImp.ShowDialog()
                        fImp.Dispose()
                        fImp = Nothing
                    Else
                        'Si la empresa es de Comercio Exterior 
                        Dim iComExt As Integer = TieneDatosComercioExterior(txtidFactura.Text)
                        If iComExt > 0 Then
                            Dim fecp As New frmImprimirFactura33ComercioExterior(txtidFactura.Text, rutaFichero, EsCFD, iComExt)
                            fecp.StartPosition = FormStartPosition.CenterScreen
                            fecp.ShowDialog()
                            fecp.Dispose()
                            fecp = Nothing
                        Else
                            Dim fImp As New frmImprimirFactura33(txtidFactura.Text, rutaFichero, EsCFD)
                            fImp.StartPosition = FormStartPosition.CenterScreen
                            fImp.ShowDialog()
                            fImp.Dispose()
                            fImp = Nothing
                        End If

                    End If
                    GC.Collect()


                    btnMail.Enabled = True

                    If EsCFD And rutaFichero <> "" Or cbTipoDocumento.Text.ToUpper.Contains("REMISION") Then
                        If DatosEmpresa.RFC <> "BBBB000101BB2" Then
                            MsgBox("Archivo PDF creado en " & rutaFichero)
                        End If
                    End If
                End If
            End If
            BorrarImagen(Me.txtidFactura.Text)
        Else
            ShowErrorMessage("Debe seleccionar un documento.", DatosEmpresa.Nombre)
        End If
    End Sub

    Private Function dameComplemento(idFactura As String) As String
        Dim cResultado As String = ""
        Using sConn As New SqlConnection(StringConection)
            sConn.Open()
            Using sComm As SqlCommand = sConn.CreateCommand()
                Dim sSql = ""
                With sComm
                    .Connection = sConn
                    .Parameters.AddWithValue("@idFactura", idFactura)
                    Try
                        'Consultamos el siguiente complemento INE
                        .CommandText = "SELECT isnull(idComplementoINE,'') FROM FacturasComplementoINE where idfactura=@idFactura"
                        cResultado = Convert.ToString(.ExecuteScalar())

                        If cResultado <> "" Then
                            cResultado = "INE"
                            Return cResultado
                        End If
                        'Consultamos el siguiente complemento Servicios Parciales de Construcción
                        .CommandText = "SELECT idComplementoServParcialesConst FROM FacturasComplementoServParcialesConst where idfactura=@idFactura"
                        cResultado = Convert.ToString(.ExecuteScalar())
                        If cResultado <> "" Then
                            cResultado = "PARCIALESCONST"
                            Return cResultado
                        End If
                        'Consultamos el siguiente complemento Leyendas Fiscales
                        .CommandText = "SELECT idComplementoLeyendasFiscales FROM FacturasComplementoLeyendasFiscales where idfactura=@idFactura"
                        cResultado = Convert.ToString(.ExecuteScalar())
                        If cResultado <> "" Then
                            cResultado = "LEYENDASFISCALES"
                            Return cResultado
                        End If
                    Catch ex As Exception

                    Finally
                        If sConn.State = ConnectionState.Open Then sConn.Close()
                    End Try
                End With

            End Using
        End Using
        Return cResultado
    End Function

    Private Function GeneraCadenaOriginalTFD(ByVal ArchivoXML As String,
                                    Optional ByVal ArchivoXSLT As String = "") As String

        'Si no esta especificado el archivo XSLT, entonces
        'usamos el archivo que se supone 
        'esta en el directorio de la aplicacion.
        If String.IsNullOrEmpty(ArchivoXSLT) Then
            ArchivoXSLT = RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"
        End If
        Dim cadena As String = ""

        Dim ArchivoXSLTCargar As String
        ArchivoXSLTCargar = ArchivoXSLT
        Dim ArchivoSalida As String = Path.GetTempFileName

        Try
            Dim objXslTrans As New System.Xml.Xsl.XslCompiledTransform
            objXslTrans.Load(ArchivoXSLTCargar)
            objXslTrans.Transform(ArchivoXML, ArchivoSalida)
            objXslTrans = Nothing

            Using sr As New StreamReader(ArchivoSalida)
                cadena = sr.ReadToEnd
                sr.Close()
            End Using

        Catch ex As Exception
            Throw
        Finally
            File.Delete(ArchivoSalida)
        End Try
        Return cadena
    End Function

    Private Sub txtCodigoCliente_MouseEnter(sender As Object, e As EventArgs) Handles txtCodigoCliente.MouseEnter
        If String.IsNullOrEmpty(txtCodigoCliente.Text) Then
            ToolTip1.SetToolTip(txtCodigoCliente, "Teclee RFC del cliente.")
        Else
            Dim mensaje As String = "Nombre    : " & arrDatosCliente(3) &
                                    vbCr & "RFC       : " & arrDatosCliente(4) &
                                    vbCr & "Calle     : " & arrDatosCliente(5) &
                                    vbCr & "No.Ext    : " & arrDatosCliente(6) &
                                    vbCr & "No.Int    : " & arrDatosCliente(7) &
                                    vbCr & "Colonia   : " & arrDatosCliente(8) &
                                    vbCr & "Localidad : " & arrDatosCliente(9) &
                                    vbCr & "Referencia: " & arrDatosCliente(10) &
                                    vbCr & "Municipio : " & arrDatosCliente(11) &
                                    vbCr & "Estado    : " & arrDatosCliente(12) &
                                    vbCr & "País      : " & arrDatosCliente(13) &
                                    vbCr & "C.Postal  : " & arrDatosCliente(14) & vbCr

            ToolTip1.SetToolTip(txtCodigoCliente, mensaje)
        End If

    End Sub

    Private Sub txtRetIVA_Leave(sender As Object, e As EventArgs) Handles txtRetIVA.Leave
        If String.IsNullOrEmpty(sender.text) Then
            sender.text = "0.00"
        End If
    End Sub

    Function fnEjecutarQuery(ByVal Qry As String) As Boolean
        '---------------------------------------------------------
        ' Devuelve verdadero si la consulta se ejecuto
        ' Regresa Falso de otro modo
        '---------------------------------------------------------
        Using sConn As New System.Data.SqlClient.SqlConnection(StringConection)
            Try
                Using cmd As New System.Data.SqlClient.SqlCommand(Qry, sConn)
                    sConn.Open()
                    cmd.ExecuteNonQuery()
                End Using
                Return True
            Catch ex As Exception
                Return False
            Finally
                sConn.Close()
            End Try
        End Using
    End Function
End Class
