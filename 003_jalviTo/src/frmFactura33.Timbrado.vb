Imports System.Data.SqlClient
Imports System.Math
Imports ThoughtWorks.QRCode.Codec
Imports System.Data.OleDb
Imports ClassCFDiv33
Imports System.IO
Imports ClassDatos
Imports System.Linq
Imports System.ServiceProcess
Imports Newtonsoft.Json
Imports jalviTo.com.talbezo.timbradodcs
Imports System.Xml
Imports System.Web


Partial Public Class frmFactura33
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents txtidPAC As Telerik.WinControls.UI.RadTextBox
    Public WithEvents lblFechaVencimientoCredito As System.Windows.Forms.Label
    Public WithEvents txtFechaVencimientoCredito As System.Windows.Forms.MaskedTextBox

    Public vidNotasDeVentaFacturar As String
    ''' <summary>Las cotizaciones convertidas en esta factura (ids separados por coma).</summary>
    Public vidCotizacionesFacturar As String = ""

    Private Sub CrearContratoRentaAnual(idFact As String)
        Dim vExitoso As Boolean, vRutaPdfCFDi As String
        Dim vMesPoliza As String = ModuleGenerales.fnMesActual(CDate(txtFecha.Text))


        Dim directorioXML As String

        directorioXML = RutaAplicacion + "PolizasServicio\" + vMesPoliza

        If (Not System.IO.Directory.Exists(directorioXML)) Then
            System.IO.Directory.CreateDirectory(directorioXML)
        End If



        Dim vFolioPoliza As Integer = fnTraerFolioPoliza()
        Dim vFechaServidor As String = fnFechaServidor()

        Dim vFechaFin As String = DateAdd(DateInterval.Year, 1, CDate(vFechaServidor))


        vRutaPdfCFDi = RutaAplicacion + "PolizasServicio\" + vMesPoliza + "\" + "PolizaServicio_" + txtCodigoCliente.Text + "_" + vFolioPoliza.ToString + ".pdf"

        vExitoso = False
        Dim vIdPoliza As Integer = 0
        Using Connection As New SqlConnection(StringConection)
            Connection.Open()
            Using Command As SqlCommand = Connection.CreateCommand()
                Command.Connection = Connection
                Try

                    With Command
                        .CommandType = CommandType.StoredProcedure
                        .CommandTimeout = 0

                        .CommandText = "SPInsertPoliza"
                        .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                        .Parameters.AddWithValue("@Numero", vFolioPoliza)
                        .Parameters.AddWithValue("@FechaInicio", FechaISO(vFechaServidor))
                        .Parameters.AddWithValue("@FechaFin", FechaISO(vFechaFin))
                        .Parameters.AddWithValue("@Observaciones", "")
                        .Parameters.AddWithValue("@RutaPDF", vRutaPdfCFDi)
                        .Parameters.AddWithValue("@Estatus", "A")

                        Dim _Parameter As New SqlParameter("@idPoliza", SqlDbType.Int)
                        _Parameter.Direction = ParameterDirection.Output

                        Command.Parameters.Add(_Parameter)

                        Command.ExecuteNonQuery()
                        vIdPoliza = CInt(Command.Parameters("@idPoliza").Value.ToString)

                        vExitoso = True
                    End With
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    vExitoso = False
                Finally
                    If Connection.State = ConnectionState.Open Then Connection.Close()
                End Try
            End Using
        End Using

    End Sub
    Private Sub CancelacionInternaBD(vmotivo As String)
        Using Connection As New SqlConnection(StringConection)
            Connection.Open()

            Using Command As SqlCommand = Connection.CreateCommand()
                Dim Transaction As SqlTransaction
                Transaction = Connection.BeginTransaction()

                Dim vSentencia As String = ""
                Dim vIncrementaEXS As String = ""
                Dim vAjusteSentencia As String = ""
                Dim vSentenciaTallas As String = ""
                Command.Connection = Connection
                Command.Transaction = Transaction

                Try
                    With Command
                        .CommandType = CommandType.Text
                        .CommandText = "UPDATE Facturas Set Estatus = 'C', FechaCancelacion=getdate(), MotivoCancelacion=@Motivo, idUsuarioCancela=@idUsuarioCancela Where idFactura = @idFact"

                        .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                        .Parameters.AddWithValue("@Motivo", vmotivo)
                        .Parameters.AddWithValue("@idUsuarioCancela", idUsuario)

                        .ExecuteNonQuery()
                    End With

                    With Command
                        .CommandType = CommandType.Text
                        .CommandText = "Update Cotizaciones set idFactura = NULL Where idFactura = @idFact and idEmpresa = @idEmpresa"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .ExecuteNonQuery()
                    End With
                    With Command
                        .CommandType = CommandType.Text
                        .CommandText = "Update PedidosCliente set idFactura = NULL Where idFactura = @idFact and idEmpresa = @idEmpresa"
                        .ExecuteNonQuery()
                    End With

                    Dim vSuma As Integer = 1
                    If TipoComprobante33.ToUpper = "I" Then
                        vSuma = 1
                    Else
                        vSuma = -1
                    End If

                    'AQUI AGREGO LA REGLA DE NEGOCIO PARA CANCELAR UN PRODUCTO PARA NO AFECTAR LA EXISTENCIA CUANDO ESTE FACTURADO O SURTIDO
                    Dim vdt2 As ArrayList
                    If vidNotaVenta = "0" Then
                        vdt2 = ActualizaExistencias(vSuma)

                        Command.CommandType = CommandType.Text
                        For Each obje As Object In vdt2
                            vSentencia = obje.ToString()
                            Command.CommandText = vSentencia.ToString()
                            Command.ExecuteNonQuery()
                        Next
                    Else
                        vidNotasDeVentaFacturar = "("


                        Command.CommandText = "SELECT idFactura FROM Facturas WHERE idNotaVenta =  @idFactura and idFactura <> @idFactura"
                        Command.Parameters.AddWithValue("@idFactura", vidNotaVenta)
                        Dim readerVentas As SqlDataReader
                        readerVentas = Command.ExecuteReader()

                        While readerVentas.Read()
                            vidNotasDeVentaFacturar = vidNotasDeVentaFacturar & readerVentas.Item("idFactura") & ","
                        End While
                        readerVentas.Close()

                        If vidNotasDeVentaFacturar.Trim.LastIndexOf(",") > 0 Then vidNotasDeVentaFacturar = vidNotasDeVentaFacturar.Trim.Remove(vidNotasDeVentaFacturar.Trim.LastIndexOf(","), 1)
                        vidNotasDeVentaFacturar &= ")"

                        If vidNotasDeVentaFacturar <> "()" Then
                            Command.CommandText = "Update Facturas Set facturado = 0, Estatus='A', FechaCancelacion=NULL, idNotaVenta=0, idUsuariocancela=0  Where idEmpresa = @idEmpresa  and idFactura in " & vidNotasDeVentaFacturar
                            Command.ExecuteNonQuery()
                            Command.CommandText = "Update Cobros Set idFactura = idNotaventa, idNotaVenta=0   Where idNotaVenta in " & vidNotasDeVentaFacturar
                            Command.ExecuteNonQuery()
                        End If

                    End If

                    'AQUI INICIAN LAS MODIFICACIONES DE CONTROL DE PEDIMENTO DE ARTICULOS
                    Dim vdt As ArrayList = ActivarSeries()

                    Command.CommandType = CommandType.Text
                    For Each obje As Object In vdt
                        vIncrementaEXS = obje.ToString()
                        Command.CommandText = vIncrementaEXS.ToString()
                        Command.ExecuteNonQuery()
                    Next

                    'AQUI ACTUALIZA EXISTENCIA EN LOTES
                    Dim vtl As ArrayList = ActualizaExistenciaLotes(vSuma)
                    Command.CommandType = CommandType.Text
                    For Each obje As Object In vtl
                        vAjusteSentencia = obje.ToString()
                        Command.CommandText = vAjusteSentencia.ToString()
                        Command.ExecuteNonQuery()
                    Next

                    'AQUI ACTUALIZA EXISTENCIA EN TALLAS
                    Dim vtt As ArrayList = ActualizaExistenciaTallas(vSuma)
                    Command.CommandType = CommandType.Text
                    For Each obje As Object In vtt
                        vSentenciaTallas = obje.ToString()
                        Command.CommandText = vSentenciaTallas.ToString()
                        Command.ExecuteNonQuery()
                    Next

                    Transaction.Commit()
                    lblEstatus.Text = "Cancelada"
                    lblEstatus.BackColor = Me.BackColor
                    lblEstatus.ForeColor = Color.Red

                    Dim vArchivoPDF As String = ""
                    If txtUUID.Text <> "" And lblEstatus.Text = "Cancelada" Then vArchivoPDF = txtRutaXML.Text.Replace(".xml", ".pdf")
                    If Not System.IO.File.Exists(vArchivoPDF) = False Then System.IO.File.Delete(vArchivoPDF)

                    If vidNotasDeVentaFacturar = "" Then  ' entra aqui si no es nota de venta
                        CalcularExistenciaCancelaciones(txtidFactura.Text)
                    End If
                Catch ex As Exception
                    If Transaction.Connection IsNot Nothing Then Transaction.Rollback()
                    MessageBox.Show(ex.Message)
                Finally
                    If Connection.State = ConnectionState.Open Then Connection.Close()
                End Try
            End Using
        End Using
    End Sub
    Private Sub CalcularExistenciaCancelaciones(idFact As Integer)

        Using Connection As New SqlConnection(StringConection)
            Try
                Using Command As New SqlCommand()
                    With Command
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT CD.idFacturaDetalle, CD.idProducto,CD.Cantidad, isnull(CD.FactorExistencia,0) as Factor FROM FacturasDetalle CD Where CD.idFactura = @idFact  "

                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = Connection
                        .Connection.Open()

                        Using myReader As SqlDataReader = .ExecuteReader()

                            Dim Can As Double
                            Dim Factor, CantFinal, Articulo As Double
                            Dim fecha As String
                            Dim idVentaDet As Integer
                            Dim ObservacionesAjuste, SentAjEx As String

                            While myReader.Read
                                Factor = CDbl(myReader("Factor"))
                                Can = CDbl(myReader("Cantidad"))
                                Articulo = CDbl(myReader("idProducto"))
                                idVentaDet = CInt(myReader("idFacturaDetalle"))

                                CantFinal = 0
                                CantFinal = DameExistencia(Articulo)
                                Can = Can * Factor 'En la tabla Detalle, se metio el factor, Cantidad * Factor = kilos 

                                fecha = FechaISOconHora(Format(fnFechaServidor, "dd/MM/yyyyTHH:mm:ss"))
                                ObservacionesAjuste = "CANCELACION " & cbTipoDocumento.Text & " " & txtFolio.Text
                                SentAjEx = "INSERT INTO AjusteExistencias  (idProducto ,Fecha  ,Observaciones ,Operacion ,Cantidad  ,idUsuario, ExistenciaFinal)  VALUES (" & Articulo & ",'" & fecha.Replace("'", "''") & "','" & ObservacionesAjuste.Replace("'", "''") & "',1," & Can & "," & idUsuario & "," & CantFinal & ")"


                                ActualizaFacturaDetalle(SentAjEx)

                            End While
                            myReader.Close()
                        End Using

                    End With
                End Using

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                If Connection.State = ConnectionState.Open Then Connection.Close()
            End Try
        End Using
    End Sub
    Private Sub dgProductos_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgProductos.CellFormatting

        If e.ColumnIndex = 11 Then
            e.CellStyle.ForeColor = Color.Red
        End If
    End Sub
    Private Function TimbradoRALNEZO() As Boolean
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim vMensaje As String = ""
        Dim vExitoso As Boolean
        Dim vFechaTimbrado As String
        Dim vErrorTimbrado As String = ""

        vExitoso = False
        Buscando = True

        Dim vSelloSAT, vNoCertificadoSAT, vUUID, vfechaCDFI, vRFCPAC As String
        Dim vidEmpresaTimbre As Integer

        If Not ModuleGenerales.IsConnectionAvailable() Then
            datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Exit Function
        End If


        vidEmpresaTimbre = fnTimbreDisponible()
        If vidEmpresaTimbre = 0 Then

            datos.ShowErrorMessage("Se agotaron los timbres. " + DatosEmpresa.MensajeProveedor, DatosEmpresa.Nombre)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Exit Function
        End If
        cfdiBase = txtRutaXML.Text

        vSelloSAT = ""
        vNoCertificadoSAT = ""
        vfechaCDFI = ""
        vUUID = ""
        vErrorTimbrado = ""
        vRFCPAC = ""

        Dim documentoTimbrar As New XmlDocument()
        documentoTimbrar.Load(cfdiBase)

        ' aquí timbra
        Dim facturacion As New FacturacionRALNEZO()

        Dim resultadoTimbrado() As String
        Try
            resultadoTimbrado = facturacion.TimbrarCFDI(documentoTimbrar.OuterXml, DatosEmpresa.RFC, "<SERVICE_PASSWORD>", "<SERVICE_USER>", 1, "1")
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            Exit Function
        End Try


        Try
            vSelloSAT = resultadoTimbrado(3)
            vNoCertificadoSAT = resultadoTimbrado(4)
            vfechaCDFI = resultadoTimbrado(2)
            vUUID = resultadoTimbrado(1)
            vErrorTimbrado = resultadoTimbrado(0)
            vRFCPAC = resultadoTimbrado(5)

            txtUUID.Text = vUUID


            If vUUID <> "" Then
                documentoTimbrar.LoadXml(vErrorTimbrado)
                documentoTimbrar.Save(cfdiBase)

                vExitoso = True
            End If
        Catch ex As Exception
            vExitoso = False
            vMensaje = resultadoTimbrado(0)
            datos.ShowErrorMessage(vMensaje, DatosEmpresa.Nombre)
        End Try

        If vExitoso Then
            DescuentaTimbre(DatosEmpresa.idSYBERIA)

            Using Connection As New SqlConnection(StringConection)
                Connection.Open()

                Using Command As SqlCommand = Connection.CreateCommand()
                    Dim Transaction As SqlTransaction
                    Transaction = Connection.BeginTransaction()

                    Try
                        With Command
                            .Connection = Connection
                            .Transaction = Transaction
                            .CommandType = CommandType.Text
                            .CommandText = "Update Facturas Set UUID = @vUUID,SelloSat =@vSelloSAT,noCertificadoSAT = @vNoCertificadoSAT,FechaTimbrado = @vFechaCFDI,RFC_PAC = @vRFCPAC Where idFactura = @vidFactura"
                            .Parameters.AddWithValue("@vUUID", vUUID)
                            .Parameters.AddWithValue("@vSelloSAT", vSelloSAT)
                            .Parameters.AddWithValue("@vNoCertificadoSAT", vNoCertificadoSAT)
                            .Parameters.AddWithValue("@vFechaCFDI", vfechaCDFI)
                            .Parameters.AddWithValue("@vRFCPAC", vRFCPAC)
                            .Parameters.AddWithValue("@vidFactura", txtidFactura.Text)
                            .ExecuteNonQuery()


                            .CommandText = "INSERT INTO MovimientosTimbres (idEmpresaTimbre,idFactura,UUID ,Estatus) VALUES ( @idEmpresaTimbre,@idFactura,@UUID,@Estatus)"

                            .Parameters.AddWithValue("@idEmpresaTimbre", vidEmpresaTimbre)
                            .Parameters.AddWithValue("@idFactura", txtidFactura.Text)
                            .Parameters.AddWithValue("@UUID", vUUID)
                            .Parameters.AddWithValue("@Estatus", "A")
                            .ExecuteNonQuery()
                        End With
                        Transaction.Commit()
                    Catch ex As Exception
                        Transaction.Rollback()
                        vExitoso = False
                        datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    Finally
                        If Connection.State = ConnectionState.Open Then Connection.Close()
                    End Try
                End Using
            End Using

            txtidPAC.Text = fnDameidPAC(vRFCPAC)
            btnTimbrar.Enabled = False
            btnCobros.Enabled = True
            btnImprimir.Focus()

        End If
        frmPrincipal.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        Return vExitoso

    End Function
    Private Sub btnAcuse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcuse.Click


        Dim vEsCancelable, vCodigoEstatus As String
        vEsCancelable = ""
        vCodigoEstatus = ""
        Dim vMotivoCancelacion As String = ""
        Dim vEstatusCancelacion As String = ""
        Dim vcancelado As Boolean = False

        Dim xmlResponse As XmlDocument = ServiceCall(DatosEmpresa.RFC, txtCodigoCliente.Text, txtTotal.Text.Replace("$", "").Replace(",", ""), txtUUID.Text)
        Dim nsmgr As New XmlNamespaceManager(xmlResponse.NameTable)
        nsmgr.AddNamespace("a", "http://schemas.datacontract.org/2004/07/Sat.Cfdi.Negocio.ConsultaCfdi.Servicio")
        nsmgr.AddNamespace("s", "http://schemas.xmlsoap.org/soap/envelope/")

        vEsCancelable = xmlResponse.SelectSingleNode("//a:EsCancelable", nsmgr).InnerText
        vCodigoEstatus = xmlResponse.SelectSingleNode("//a:CodigoEstatus", nsmgr).InnerText

        vMotivoCancelacion = xmlResponse.SelectSingleNode("//a:Estado", nsmgr).InnerText
        vEstatusCancelacion = xmlResponse.SelectSingleNode("//a:EstatusCancelacion", nsmgr).InnerText


        If vMotivoCancelacion = "Cancelado" Then
            ' ya está cancelado, solo descarga el acuse
            AcuseCancelacionRALNEZO(txtFecha.Text, txtRutaXML.Text, txtUUID.Text)
        Else
            vcancelado = CancelacionRALNEZO(txtCodigoCliente.Text, txtUUID.Text, txtRutaXML.Text)
            ' AQUI DESCARGA EL ACUSE
            AcuseCancelacionRALNEZO(txtFecha.Text, txtRutaXML.Text, txtUUID.Text)
        End If
    End Sub
    Private Sub cbCondicionesPago_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbCondicionesPago.SelectedIndexChanged
        If cbCondicionesPago.Text.ToUpper.Contains("CREDITO") = True Or cbCondicionesPago.Text.ToUpper.Contains("CRÉDITO") = True Or cbCondicionesPago.Text.ToUpper.Contains("APARTADO") = True Then
            lblFechaVencimientoCredito.Visible = True
            txtFechaVencimientoCredito.Visible = True
        Else
            lblFechaVencimientoCredito.Visible = False
            txtFechaVencimientoCredito.Visible = False
        End If
    End Sub
End Class
