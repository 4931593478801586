Imports System.Xml
Imports System.IO
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ThoughtWorks.QRCode.Codec
Imports Ionic.Utils.Zip
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports jalviTo.ModuleGenerales
Imports ClassCFDi
Imports System.Math

Partial Public Class frmFacturaAduana33
    Inherits Telerik.WinControls.UI.ShapedForm

#Region "Funciones y procedimientos"

#Region "Calculos"
    Private Function dameTotalTrasladadosGasolina() As Double
        Dim Tot As Double = 0
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            If CInt(dgDetalle.Rows(i).Cells("clExento").Value) = 0 Then
                Tot += CDbl(dgDetalle.Rows(i).Cells("clIVA").Value)
            End If
        Next
        If Tot >= 0 Then
            Return Tot
        Else
            Return -1
        End If
    End Function

    Private Function dameTotalTrasladados() As Double
        Dim TotIVA As Double = 0
        Dim TotIEPS As Double = 0
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            If CInt(dgDetalle.Rows(i).Cells("clExento").Value) = 0 Then
                TotIVA += CDbl(dgDetalle.Rows(i).Cells("clIVA").Value)
            End If
            TotIEPS += CDbl(dgDetalle.Rows(i).Cells("clIEPS").Value)
        Next
        If TotIVA >= 0 Or TotIEPS > 0 Then
            Return TotIVA + TotIEPS
        Else
            Return -1
        End If
    End Function

    Private Function GuardarDetalle(idFact As Integer) As System.Collections.ArrayList
        Dim Qry As String = ""
        Dim arr As New ArrayList
        Dim aduana As String
        Dim CantPedimento As String
        Dim idProducto, idEmpresa As Integer
        Dim FechaPedimento As String
        Dim idProductoSeries, idProductoLotes As String
        Dim PrecioInicialMNN, precioInicial, anticipo, descuento, descuentoMNN, cantidad, PrecioInicialDesc, PrecioInicialDescMNN As String
        Dim PrecioFinalDesc, PrecioFinalDescMNN, importeMNN, RetIVA, ISR, importe, PrecioFinal, retIVAMNN, RetISRMNN As String
        Dim PorcentajeDescuento As String
        Dim PorcentajeIVA As String
        Dim PorcentajeRetIVA As String
        Dim PorcentajeISR As String
        Dim PorcientoIEPS As String
        Dim ImporteIVAMNN, IEPSMNN, SubTotalSinDescuentoMNN, SubTotalConDescuentoMNN, totalMNN As String
        Dim IMCD, ISSH As String
        Dim Nombre, DescImpLocalTrasladado, CURP, nivelEducativo, autRVOE As String
        Dim CuentaPredial, ComplementoAduana, ComplementoFechaPedimento, ComplementoPedimento, ExistenciaFinal As String
        Dim esPaquete, Exento, verGnral As String

        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            idProducto = dgDetalle.Rows(i).Cells("clidProducto").Value
            cantidad = dgDetalle.Rows(i).Cells("clCantidad").Value
            PrecioInicial = dgDetalle.Rows(i).Cells("clPrecioInicial").Value
            PrecioFinal = dgDetalle.Rows(i).Cells("clPrecioFinal").Value
            PrecioFinalDesc = dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value
            PorcentajeDescuento = dgDetalle.Rows(i).Cells("clPorcentajeDescuento").Value
            descuento = dgDetalle.Rows(i).Cells("clDescuento").Value
            PrecioInicialDesc = dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value
            ImporteIVAMNN = dgDetalle.Rows(i).Cells("clIVA").Value
            IEPSMNN = dgDetalle.Rows(i).Cells("clIEPS").Value
            RetIVA = dgDetalle.Rows(i).Cells("clRetencionIVA").Value
            ISR = dgDetalle.Rows(i).Cells("clISR").Value
            IMCD = dgDetalle.Rows(i).Cells("clIMCD").Value
            ISSH = dgDetalle.Rows(i).Cells("clISSH").Value
            importeMNN = dgDetalle.Rows(i).Cells("clTotal").Value
            aduana = dgDetalle.Rows(i).Cells("clObservaciones").Value
            Nombre = dgDetalle.Rows(i).Cells("clNombreAlumno").Value
            CURP = dgDetalle.Rows(i).Cells("clCURP").Value
            nivelEducativo = dgDetalle.Rows(i).Cells("clnivelEducativo").Value
            autRVOE = dgDetalle.Rows(i).Cells("clautRVOE").Value
            ComplementoAduana = dgDetalle.Rows(i).Cells("clComplementoAduana").Value
            ComplementoFechaPedimento = dgDetalle.Rows(i).Cells("clComplementoFechaPedimento").Value
            ComplementoPedimento = dgDetalle.Rows(i).Cells("clComplementoPedimento").Value
            CuentaPredial = dgDetalle.Rows(i).Cells("clPredial").Value
            ExistenciaFinal = dgDetalle.Rows(i).Cells("clExistenciaFinal").Value
            idProductoSeries = dgDetalle.Rows(i).Cells("clidProductoSeries").Value
            idProductoLotes = dgDetalle.Rows(i).Cells("clidProductoLotes").Value
            DescImpLocalTrasladado = dgDetalle.Rows(i).Cells("clDescripcionImpuestoLocalTrasladado").Value
            PorcientoIEPS = dgDetalle.Rows(i).Cells("clPorcientoIEPS").Value
            PorcentajeIVA = dgDetalle.Rows(i).Cells("clPorcientoIVA").Value
            PorcentajeRetIVA = dgDetalle.Rows(i).Cells("clPorcientoRetIVA").Value
            PorcentajeISR = dgDetalle.Rows(i).Cells("clPorcientoISR").Value
            Exento = dgDetalle.Rows(i).Cells("clExento").Value
            esPaquete = dgDetalle.Rows(i).Cells("clesPaquete").Value
            Qry = "INSERT INTO FacturasDetalle (idFactura,idProducto,Cantidad,PrecioInicial,PrecioFinal,PorcentajeDescuento, DescuentoDetalle,ImporteIVA,IEPS, RetIVA, ISR, IMCD, ISSH, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle, TotalDetalle, Observaciones, nombreAlumno,CURP,nivelEducativo,autRVOE, ComplementoAduana, ComplementoFechaPedimento,ComplementoPedimento, CuentaPredial, ExistenciaFinal, idProductoSeries, idProductoLotes, PorcientoIEPS,DescImpLocalTrasladado, PorcientoIVA, PorcientoRetIVA, PorcientoISR, Exento, esPaquete) VALUES (" & idFact & "," & idProducto & "," & cantidad.Replace(",", "") _
                & "," & PrecioInicial.Replace(",", "").Replace("$", "") & "," & PrecioFinal.Replace(",", "").Replace("$", "") & "," & PorcentajeDescuento.Replace(",", "") & "," & descuento.Replace(",", "") _
                & "," & ImporteIVAMNN.Replace(",", "").Replace("$", "") & "," & IEPSMNN.Replace(",", "").Replace("$", "") & "," & RetIVA.Replace(",", "").Replace("$", "") & "," & ISR.Replace(",", "").Replace("$", "") & "," & IMCD.Replace(",", "").Replace("$", "") _
                & "," & ISSH.Replace(",", "").Replace("$", "") & "," & PrecioFinalDesc.Replace(",", "").Replace("$", "") & "," & PrecioInicialDesc.Replace(",", "").Replace("$", "") & "," & importeMNN.Replace(",", "").Replace("$", "") & ",'" & TextoSQL(aduana) _
               & "','" & TextoSQL(Nombre) & "','" & TextoSQL(CURP) & "','" & TextoSQL(nivelEducativo) & "','" & TextoSQL(autRVOE) & "','" & TextoSQL(ComplementoAduana) & "','" & TextoSQL(ComplementoFechaPedimento) & "','" & TextoSQL(ComplementoPedimento) & "','" & TextoSQL(CuentaPredial) & "'," & ExistenciaFinal & ",'" & TextoSQL(idProductoSeries) _
               & "','" & TextoSQL(idProductoLotes) & "'," & PorcientoIEPS & ",'" & TextoSQL(DescImpLocalTrasladado) & "'," & PorcentajeIVA & "," & PorcentajeRetIVA & "," & PorcentajeISR & "," & Exento _
               & "," & esPaquete & ");"

            arr.Add(Qry)
        Next

        Return arr
    End Function

    Private Shared Function TextoSQL(valor As String) As String
        If valor Is Nothing Then Return ""
        Return valor.Replace("'", "''")
    End Function

    Private Function InactivarSeries(idFact As String) As ArrayList
        Dim Qry As String = ""
        Dim arr As New ArrayList
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            Dim series As String = dgDetalle.Rows(i).Cells("clidProductoSeries").Value

            If series <> "" And series <> "()" Then
                Qry = "UPDATE ProductosDetalle SET ACTIVO=0, idFactura=" & idFact & " WHERE idProductoDetalle in " & series
                arr.Add(Qry)
            End If
        Next

        Return arr
    End Function

    Private Function ActivarSeries() As ArrayList
        Dim Qry As String = ""
        Dim arr As New ArrayList
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            Dim series As String = dgDetalle.Rows(i).Cells("clidProductoSeries").Value

            If series <> "" And series <> "()" Then
                Qry = "UPDATE ProductosDetalle SET ACTIVO=1, idFactura='' WHERE idProductoDetalle in " & series
                arr.Add(Qry)
            End If
        Next

        Return arr
    End Function
#End Region

#Region "Limpiar"


    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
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
        If DatosUsuario.CancelarFacturas = "0" Then
            btnEliminar.Enabled = False
        End If
    End Sub
#End Region

#Region "Buscar"


    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Me.Enabled = False
        Buscando = True
        If txtUUID.Text.Length > 0 Then
            btnTimbrar.Enabled = False
            btnCobros.Enabled = True
        End If
        Dim Buscar As New frmBuscarFacturaAduana33
        Buscar.StartPosition = FormStartPosition.CenterScreen
        Buscar.ShowDialog()
        Buscar.Dispose()
        Buscar = Nothing
        GC.Collect()
        Buscando = False
        Me.Enabled = True
    End Sub
#End Region

    Private Sub opHuboCambios(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Buscando = False Then
            HuboCambios = True
        End If
    End Sub

#Region "Imprimir"
    Private Function fnSerieVigente() As String
        Using cn As New SqlConnection(StringConection)
            Try
                Using cm As New SqlCommand
                    With cm
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT top 1 isnull(Serie,'') as Serie FROM EmpresaFolios where idtipodocumento=3 and idempresa=" & DatosEmpresa.idEmpresa
                        .Connection = cn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader
                            dr.Read()
                            If dr.HasRows Then
                                Return dr("Serie")
                            Else
                                Return ""
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                Throw
            Finally
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End Using
    End Function
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        If Not String.IsNullOrEmpty(txtidFactura.Text) Then
            Dim mes As String = fnMesActual(CDate(txtFecha.Text))
            Dim Ruta As String = ""
            EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)
            Ruta = txtRutaXML.Text.Replace(".xml", ".pdf")

            If EsCFD And txtUUID.Text.Length = 0 Then Ruta = ""
            If TipoComprobante33 = "" And Not System.IO.File.Exists(Ruta) Then
                ClassDatos.datos.ShowErrorMessage("Este comprobante es versión 3.2", DatosEmpresa.Nombre)
                Exit Sub
            End If
            If File.Exists(Ruta) And EsCFD Then
                System.Diagnostics.Process.Start(Ruta)
            Else
                Dim ArchivoXSLT As String = RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"

                Dim cText As String = UCase(cbTipoDocumento.Text)
                If (cText.Contains("NOTA DE VENTA") Or cText.Contains("REMISION") Or cText = "COMPROBANTE" Or cText = "TICKET") And DatosEmpresa.RFC <> "PEGJ800101AB1" Then
                    txtCadenaOriginalTFD.Text = ""
                Else
                    If txtUUID.Text <> "" Then
                        txtCadenaOriginalTFD.Text = GeneraCadenaOriginalTFD(txtRutaXML.Text, ArchivoXSLT)
                    Else
                        txtCadenaOriginalTFD.Text = ""
                    End If
                End If


                Using cn As New SqlConnection(StringConection)
                    cn.Open()
                    Using cm = cn.CreateCommand()
                        Try
                            With cm
                                .Connection = cn
                                .CommandType = CommandType.Text
                                .CommandText = "Update Facturas Set " & _
                                      "CadenaOriginalTFD = @CadenaOriginalTFD " & _
                                      "Where idFactura = @idFactura"
                                .Parameters.AddWithValue("@CadenaOriginalTFD", txtCadenaOriginalTFD.Text)
                                .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                                .ExecuteNonQuery()
                            End With
                            If txtUUID.Text <> "" Then
                                Dim SD As String = txtSelloDigital.Text
                                If SD.Length > 8 Then SD = Strings.Right(SD, 8)
                                generaImagenEncoder(arrDatosCliente(4), txtTotal.Text.Replace("$", "").Replace(",", ""), txtUUID.Text, SD)
                                guardaarchivoEnBD(imagen, txtidFactura.Text)
                            End If
                        Catch ex As Exception
                            ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                            Exit Sub
                        Finally
                            If cn.State = ConnectionState.Open Then
                                cn.Close()
                            End If
                        End Try
                    End Using
                End Using


                Dim frmResumen As New frmImprimirFacturaAduana33(txtidFactura.Text, Ruta, EsCFD)
                frmResumen.StartPosition = FormStartPosition.CenterScreen
                frmResumen.ShowDialog()
                frmResumen.Dispose()
                frmResumen = Nothing
                GC.Collect()
                btnMail.Enabled = True
                If (EsCFD And Ruta <> "") Or cbTipoDocumento.Text.ToUpper.Contains("REMISION") Then
                    If DatosEmpresa.RFC <> "LOMA700101CD2" Then
                        MsgBox("Archivo PDF creado en " & Ruta)
                    End If
                End If
            End If
        Else
            ClassDatos.datos.ShowErrorMessage("Debe seleccionar un documento.", DatosEmpresa.Nombre)
        End If
    End Sub
#End Region

    Private Function dameComplemento(idFactura As String) As String
        Dim Complemento As String = ""
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cm As SqlCommand = cn.CreateCommand
                Dim Qry As String = ""
                cm.Connection = cn
                Try
                    cm.Parameters.AddWithValue("@idFactura", idFactura)
                    cm.CommandText = "SELECT isnull(idComplementoINE,'') FROM FacturasComplementoINE where idfactura=@idFactura"
                    Complemento = Convert.ToString(cm.ExecuteScalar)
                    If Complemento <> "" Then
                        Complemento = "INE"
                        Return Complemento
                    End If

                    cm.CommandText = "SELECT idComplementoServParcialesConst FROM FacturasComplementoServParcialesConst where idfactura=@idFactura"
                    Complemento = Convert.ToString(cm.ExecuteScalar)
                    If Complemento <> "" Then
                        Complemento = "PARCIALESCONST"
                        Return Complemento
                    End If

                    cm.CommandText = "SELECT idComplementoLeyendasFiscales FROM FacturasComplementoLeyendasFiscales where idfactura=@idFactura"
                    Complemento = Convert.ToString(cm.ExecuteScalar)
                    If Complemento <> "" Then
                        Complemento = "LEYENDASFISCALES"
                        Return Complemento
                    End If
                Catch ex As Exception
                    Throw
                Finally
                    If cn.State = ConnectionState.Open Then
                        cn.Close()
                    End If
                End Try
                Return Complemento
            End Using
        End Using
    End Function
#Region "CadenaOriginalTFD"

    Private Function GeneraCadenaOriginalTFD(ArchivoXML As String, Optional ArchivoXSLT As String = "") As String
        If String.IsNullOrEmpty(ArchivoXSLT) Then
            ArchivoXSLT = RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"
        End If
        Dim RetornaCadenaOriginalTFD As String = ""
        Dim auxCadena As String = ArchivoXSLT
        Dim Temporal As String = IO.Path.GetTempFileName
        Try
            Dim xslt As New System.Xml.Xsl.XslCompiledTransform
            xslt.Load(auxCadena)
            xslt.Transform(ArchivoXML, Temporal)
            xslt = Nothing
            Using objReader As New IO.StreamReader(Temporal)
                RetornaCadenaOriginalTFD = objReader.ReadToEnd
                objReader.Close()
            End Using
        Catch ex As Exception
            Throw
        Finally
            IO.File.Delete(Temporal)
        End Try

        Return RetornaCadenaOriginalTFD
    End Function
#End Region


    Private Sub txtCodigoCliente_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoCliente.MouseEnter
        If String.IsNullOrEmpty(txtCodigoCliente.Text) Then
            ToolTip1.SetToolTip(txtCodigoCliente, "Teclee RFC del cliente.")
        Else
            Dim strCliente As String = "Nombre    : " & arrDatosCliente(3) & vbCr &
                                        "RFC       : " & arrDatosCliente(4) & vbCr &
                                        "Calle     : " & arrDatosCliente(5) & vbCr &
                                        "No.Ext    : " & arrDatosCliente(6) & vbCr &
                                        "No.Int    : " & arrDatosCliente(7) & vbCr &
                                        "Colonia   : " & arrDatosCliente(8) & vbCr &
                                        "Localidad : " & arrDatosCliente(9) & vbCr &
                                        "Referencia: " & arrDatosCliente(10) & vbCr &
                                        "Municipio : " & arrDatosCliente(11) & vbCr &
                                        "Estado    : " & arrDatosCliente(12) & vbCr &
                                        "País      : " & arrDatosCliente(13) & vbCr &
                                        "C.Postal  : " & arrDatosCliente(14) & vbCr
            ToolTip1.SetToolTip(txtCodigoCliente, strCliente)
        End If

    End Sub

    Private Sub txtRetIVA_Leave(sender As Object, e As EventArgs) Handles txtRetIVA.Leave
        If String.IsNullOrEmpty(sender.text) Then sender.text = "0.00"
    End Sub

    Function fnEjecutarQuery(ByVal Qry As String) As Boolean
        Using cnn As New SqlConnection(ModuleGenerales.StringConection)
            Try
                Using SqlCmmd As New SqlCommand(Qry, cnn)
                    cnn.Open()
                    SqlCmmd.ExecuteNonQuery()
                End Using
                Return True
            Catch ex As Exception
                Return False
            Finally
                cnn.Close()
            End Try
        End Using
    End Function

    Private Function TieneComplementoPagos(ByVal id As String) As Boolean
        'Verifica si el documento tiene complemento de pagos
        Using cn As New SqlConnection(StringConection)
            Try
                Using cm As New SqlCommand
                    With cm
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT Count(0)  FROM FacturasComplementoPagos Where idFactura = @idFact"
                        .Parameters.AddWithValue("@idFact", id)
                        .Connection = cn
                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()

                        Dim Existentes As Integer = CInt(.ExecuteScalar)
                        If Existentes > 0 Then
                            Return True
                        End If
                        Return False
                    End With
                End Using
            Catch ex As Exception
                Return False
            Finally
                If cn.State = ConnectionState.Open Then cn.Close()
            End Try
        End Using
    End Function

    Private Function TieneDatosImpuestosLocales(ByVal id As String) As Boolean
        If txtTotalIMCD.Text > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

End Class
