' Loads clients into the detail grid of a mass-invoicing form, loads a template's product lines,
' stamps invoice XML files through a web service, and prints and exports invoices. Clients reach
' dgDetalle in two ways: one at a time by code, or in bulk from an Excel sheet. Both ways go
' through AgregaCliente, which looks up each code among the company's active clients.
' TimbradoRALNEZO checks connectivity and stamp availability, sends the XML file's content to the
' service, and overwrites the file with the stamped XML. It then writes the UUID and a stamp
' movement in one transaction. The form state cargando, EsCFD and cfdiBase is shared with the rest
' of the partial class.
Imports System.Math

Imports System.Net.Mail
Imports System.Xml
Imports Ionic.Utils
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Imports Newtonsoft.Json.Linq
Imports ClassDatos

Partial Public Class frmFacturaMasivaGAS
    Inherits Telerik.WinControls.UI.ShapedForm

    'fs Variables para la captura mas rapida
    'fs funcion para timbrar
    Private Function TimbradoRALNEZO(ByVal vArchivoXML As String, ByVal vidFact As String) As String
        ' Stamps one invoice XML file and stores the stamp data against invoice vidFact. The wait
        ' cursor set here is put back on every way out, including both early exits.
        Cursor.Current = Cursors.WaitCursor
        Dim vUUID As String = ""

        ' With no connection the function leaves before any service call or database work, and the
        ' caller gets Nothing because vUUID is never returned.
        If Not IsConnectionAvailable() Then
            datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Exit Function
        End If
        'fs verificar si hay timbre disponible antes de enviar a timbrar.
        Dim TimbreDisponibleId As Integer = fnTimbreDisponible()
        ' fnTimbreDisponible gives the id of an available stamp record, with 0 meaning none. That
        ' id is written into MovimientosTimbres later, so it must be fetched before stamping.
        If TimbreDisponibleId = 0 Then
            datos.ShowErrorMessage("Se agotaron los timbres. " + DatosEmpresa.MensajeProveedor, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Exit Function
        End If
        'fs Variables para conexion con la base
        cfdiBase = vArchivoXML
        ' These stay empty unless the service returns a result, which is what the later checks on
        ' ldUUID rely on.
        Dim lrSelloSAT As String = ""
        Dim lrNoCertificadosSAT As String = ""
        Dim lrFechaTimbrado As String = ""
        Dim lrRFCProv As String = ""
        Dim lrXMLTimbrado As String = ""
        Dim ldUUID As String = ""

        Dim xmlDoc As New XmlDocument
        xmlDoc.Load(cfdiBase)

        Dim servicioTimbrado As New com.talbezo.timbradodcs.FacturacionRALNEZO
        ' The service receives the document text from OuterXml, not the file path. Its string
        ' array is read by position below.
        Dim lrResultadoTimbrado() As String = servicioTimbrado.TimbrarCFDI(xmlDoc.OuterXml, DatosEmpresa.RFC, "PASSWORD_PLACEHOLDER", "WebUser", 1, "1")

        Try

            ' Result positions: 0 is the stamped XML, 1 the UUID, 2 the stamping date, 3 the SAT
            ' seal, 4 the SAT certificate number and 5 the provider RFC. An array shorter than six
            ' elements makes an index fail and lands in the Catch.
            lrSelloSAT = lrResultadoTimbrado(3)
            lrNoCertificadosSAT = lrResultadoTimbrado(4)
            lrFechaTimbrado = lrResultadoTimbrado(2)
            ldUUID = lrResultadoTimbrado(1)
            lrXMLTimbrado = lrResultadoTimbrado(0)

            lrRFCProv = lrResultadoTimbrado(5)
            ' Only a non-empty UUID counts as success. The file on disk is overwritten only then,
            ' so a call with no UUID leaves the original XML untouched.
            If ldUUID <> "" Then
                'fs Encontró el UUID, se supone que es correcto el timbre
                xmlDoc.LoadXml(lrXMLTimbrado)
                xmlDoc.Save(cfdiBase)
                vUUID = ldUUID
            End If
        Catch ex As Exception
            ' When reading the array fails, element 0 is taken as the service's message and shown
            ' to the user.
            vUUID = lrResultadoTimbrado(0)

            Datos.ShowErrorMessage(vUUID, DatosEmpresa.Nombre)
        End Try

        ' The stamp counter is decremented first. The invoice update and the stamp movement insert
        ' then run in one transaction, so both rows change or neither does.
        If ldUUID <> "" Then
            'fs Descuenta el timbre
            DescuentaTimbre(DatosEmpresa.idSYBERIA)
            Dim cnn As New SqlConnection(StringConection)
            Using cnn
                cnn.Open()
                Using cmd As SqlCommand = cnn.CreateCommand
                    Dim tran As SqlTransaction

                    ' Start a local transaction
                    tran = cnn.BeginTransaction()

                    ' Must assign both transaction object and connection
                    ' to Command object for a pending local transaction
                    With cmd
                        .Connection = cnn
                        .Transaction = tran

                        With cmd
                            Try
                                .CommandType = CommandType.Text
                                ' Fills the invoice row with the UUID, SAT seal, certificate
                                ' number, stamping date and provider RFC. idFactura is bound from
                                ' the string the caller passed.
                                .CommandText = "Update Facturas Set UUID = @UUID,SelloSat = @SelloSat" +
                                ",noCertificadoSAT = @noCertificadoSAT,FechaTimbrado = @FechaTimbrado,RFC_PAC = @RFC_PAC Where idFactura = @idFactura"
                                .Parameters.AddWithValue("@UUID", ldUUID)
                                .Parameters.AddWithValue("@SelloSat", lrSelloSAT)
                                .Parameters.AddWithValue("@noCertificadoSAT", lrNoCertificadosSAT)
                                .Parameters.AddWithValue("@FechaTimbrado", lrFechaTimbrado)
                                .Parameters.AddWithValue("@RFC_PAC", lrRFCProv)
                                .Parameters.AddWithValue("@idFactura", vidFact)
                                .ExecuteNonQuery()
                                ' The insert reuses this command and adds @idFactura and @UUID
                                ' again, so the collection must be cleared first or those names
                                ' would appear twice.
                                .Parameters.Clear()

                                .CommandText = "INSERT INTO MovimientosTimbres  WITH (ROWLOCK) " +
                                    "(idEmpresaTimbre,idFactura,UUID ,Estatus) VALUES " +
                                    "( @idEmpresaTimbre,@idFactura,@UUID,@Estatus)"
                                ' Links the movement to the stamp record found at the start, with
                                ' status "A".
                                .Parameters.AddWithValue("@idEmpresaTimbre", TimbreDisponibleId)
                                .Parameters.AddWithValue("@idFactura", vidFact)
                                .Parameters.AddWithValue("@UUID", ldUUID)
                                .Parameters.AddWithValue("@Estatus", "A")
                                .ExecuteNonQuery()

                                ' Attempt to commit the transaction.
                                tran.Commit()
                            Catch ex As Exception
                                ' A failure in either statement rolls both back and clears vUUID,
                                ' so the caller sees an empty result.
                                tran.Rollback()
                                Datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                                vUUID = ""
                                Exit Try
                            Finally
                                If cnn.State = ConnectionState.Open Then cnn.Close()
                            End Try
                        End With
                    End With
                End Using
            End Using
        End If

        ' The main window caption is refreshed on every path past the early exits, whether or not
        ' stamping succeeded.
        frmPrincipal.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
        Cursor.Current = Cursors.Default
        ' Returns the UUID on success, the service's element 0 when reading the result threw, and
        ' an empty string when no UUID came back or it could not be stored. The early exits above
        ' return Nothing.
        Return vUUID
    End Function


    ''' <summary>
    ''' Skipped while cargando is set. Otherwise it reloads the series for the chosen document type
    ''' and records in EsCFD whether that type is stamped.
    ''' </summary>
    Private Sub cbTipoDocumento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTipoDocumento.SelectedIndexChanged
        If Not cargando Then
            'fs cada que cambie el tipo de documento se mostraran los series que maneja.
            FillSeries(Me.cbSerie, CInt(cbTipoDocumento.SelectedValue))
            EsCFD = fnVerificarSiEsCFD(CInt(cbTipoDocumento.SelectedValue))
            ' With no series for the type, the series combo and its label are hidden.
            ' AgregaCliente reads cbSerie only when it is visible, so clients added afterwards get
            ' an empty series.
            If cbSerie.Items.Count > 0 Then
                cbSerie.Visible = True
                lblSeleccione.Visible = True
            Else
                cbSerie.Visible = False
                lblSeleccione.Visible = False
            End If
            ' Stamped document types show "Timbrar" on the action button; all other types show
            ' "Crear".
            If EsCFD Then
                btnTimbrar.Text = "Timbrar"
            Else
                btnTimbrar.Text = "Crear"
            End If

        End If


    End Sub

    ''' <summary>
    ''' Prints every checked row of dgDetalle and exports its PDF. A first pass counts the checked
    ''' rows so the confirmation and the progress label can show a total.
    ''' </summary>
    Private Sub btnImprimirAgua_Click(sender As Object, e As EventArgs) Handles btnImprimirAgua.Click
        Dim vArchivoPDF As String = ""
        Dim vRutaXML As String = ""
        Dim vidFactura As String = ""
        Dim vTotalArchivos As Integer = 0
        Dim vCont As Integer = 0
        Dim lrRFC As String = ""
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) Then
                vTotalArchivos = vTotalArchivos + 1
            End If
        Next
        ' Answering No leaves before anything is printed or exported.
        If MessageBox.Show("Prepare la impresora. Se imprimirán " + vTotalArchivos.ToString() + " " + cbTipoDocumento.Text + ". ¿Desea continuar? ", DatosEmpresa.Nombre,
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbNo Then Exit Sub

        lblImprimiendo.Text = "imprimiendo  "
        lblImprimiendo.Visible = True
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) Then
                vRutaXML = CStr(dgDetalle.Rows(i).Cells("clRutaXML").Value)
                vidFactura = CStr(dgDetalle.Rows(i).Cells("clidFactura").Value)
                lrRFC = CStr(dgDetalle.Rows(i).Cells("clRFC").Value)
                ' The PDF path is the XML path with ".xml" replaced, so "C:\Fact\A15.xml" becomes
                ' "C:\Fact\A15.pdf". Replace is case-sensitive and changes every occurrence in the
                ' path.
                vArchivoPDF = vRutaXML.Replace(".xml", ".pdf")
                vCont = vCont + 1
                ' For the third of five checked rows, the label reads "imprimiendo 3 de 5".
                lblImprimiendo.Text = "imprimiendo " + vCont.ToString() + " de " + vTotalArchivos.ToString()
                ImprimirAgua(vidFactura, vArchivoPDF)
            End If
        Next
        lblImprimiendo.Visible = False
    End Sub
    ''' <summary>
    ''' Loads one invoice through the stored procedure SPFactura into a table named "tbl", binds it
    ''' to the report, prints it, and exports it as a PDF.
    ''' </summary>
    Private Sub ImprimirAgua(ByVal ld_idFactura As Integer, ByVal ld_ArchivoPDF As String)
        Dim StrSP As String
        Using cn As New SqlClient.SqlConnection(StringConection)
            Dim parameters() As SqlParameter
            Dim tables(0) As String
            Dim ds As New DataSet

            StrSP = "SPFactura"

            ' SPFactura is called with the single parameter @idFactura.
            ReDim parameters(0)
            parameters(0) = New SqlClient.SqlParameter("@idFactura", SqlDbType.Int)
            parameters(0).Value = ld_idFactura

            ' The name given here to FillDataset must match the table name read in SetDataSource;
            ' otherwise the report receives no data.
            tables(0) = "tbl"
            'fh Ejecuta procedimiento almacenado
            ClassDatos.SqlHelper.FillDataset(cn, CommandType.StoredProcedure, StrSP, ds, tables, parameters)

            Dim report As CrystalDecisions.CrystalReports.Engine.ReportDocument
            report = New crAguaMediaCarta
            report.SetDataSource(ds.Tables("tbl"))
            ' Prints one uncollated copy. A start page and end page of 0 mean all pages.
            report.PrintToPrinter(1, False, 0, 0)

            If True Then
                Dim DiskDestinationOpt As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim Exportoptions As CrystalDecisions.Shared.ExportOptions

                Exportoptions = report.ExportOptions

                DiskDestinationOpt.DiskFileName = ld_ArchivoPDF
                With Exportoptions
                    .DestinationOptions = DiskDestinationOpt
                    .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                    .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                End With
                ' The export options are always set, but the PDF is written only when a path was
                ' given.
                If ld_ArchivoPDF <> "" Then
                    report.Export()
                End If
            End If

            ' Closing the report releases its resources before the next invoice in the loop is
            ' printed.
            report.Close()
            report = Nothing

        End Using

    End Sub

    ''' <summary>
    ''' Adds clients from the first sheet of a chosen Excel file to dgDetalle, each with its amount.
    ''' Only a document type is required here, while manual entry also requires a template.
    ''' </summary>
    Private Sub btnLeerExcelGAS_Click(sender As Object, e As EventArgs) Handles btnLeerExcelGAS.Click
        If cbTipoDocumento.SelectedValue = 0 Then
            datos.ShowMessage("Debe seleccionar el tipo de documento. ", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim ldRutaXLS As String = ""
        Dim ldOfdXLS As New OpenFileDialog
        With ldOfdXLS
            .Title = "Seleccionar archivos"
            .Filter = "Archivos Excel(*.xls;*.xlsx)|*.xls;*xlsx|Todos los archivos(*.*)|*.*"
            .Multiselect = False
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                ldRutaXLS = .FileName
            End If
        End With
        Dim lrNombreHojaExcel As String = ObtenerNombrePrimeraHoja(ldRutaXLS)
        Try

            Dim DtArticulos As DataTable
            Dim DtSet As DataSet
            Dim lrCodigo As String
            Dim lrImporte As String


            ' The first row gives the column names, so the sheet must have "Codigo" and
            ' "Importe" headers.
            DtSet = New DataSet
            Dim DtProveedor As New DataTable
            ' LeerHojaExcel fills DtSet, and only its first table is used.
            LeerHojaExcel(ldRutaXLS, lrNombreHojaExcel, DtSet)
            DtProveedor = DtSet.Tables(0)
            Dim dv As New DataView(DtProveedor)
            Dim dvTransporte As New DataTable
            ' ToTable with distinct set keeps one row per Codigo and Importe pair. Two rows of
            ' "C01" with 150 collapse into one, but "C01" with 150 and "C01" with 200 both stay
            ' and both add a grid row.
            dvTransporte = dv.ToTable(True, "Codigo", "Importe")

            'fh Recorre la tabla para quitar renglones vacios
            For r As Integer = 0 To dvTransporte.Rows.Count - 1
                lrCodigo = dvTransporte.Rows(r).Item("Codigo").ToString
                lrImporte = dvTransporte.Rows(r).Item("Importe").ToString
                If lrCodigo = "" Then Exit For
                ' Only positive amounts add a client, so "0" or "-5" is skipped. A non-numeric
                ' amount makes CDbl throw, which stops the loop at that row and shows an error
                ' box. The result of AgregaCliente is ignored, so unknown codes are skipped
                ' without notice, and codes already in the grid are not checked.
                If CDbl(lrImporte) > 0 Then AgregaCliente(lrCodigo, CDbl(lrImporte))
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

        ' The client count is refreshed even when reading the sheet failed.
        txtCantClientes.Text = fnCantClientes()
    End Sub
    ''' <summary>
    ''' Finds the company's active clients whose CodigoCliente equals Cod and appends one grid row
    ''' per match. The amount is formatted to two decimals, so 150 gives "150.00" and 7.5 gives
    ''' "7.50". Returns True when at least one row was added.
    ''' </summary>
    Private Function AgregaCliente(ByVal Cod As String, ByVal Importe As Double) As Boolean
        Dim ldSerie As String = ""
        ' The series comes from cbSerie only while it is visible; otherwise rows get an empty
        ' series.
        If cbSerie.Visible Then ldSerie = cbSerie.SelectedValue
        Dim vResultado As Boolean = False
        Dim sqlSel As New System.Text.StringBuilder
        'fs Inserta en el detalle los clientes
        sqlSel.Append("SELECT idCliente,RFC,isnull(CodigoCliente,'') as Codigo, Nombre ")
        sqlSel.Append("FROM Cliente  ")
        'fs Busca por codigo de cliente ya que es el codigo alterno
        sqlSel.Append(" Where isNull(Estatus,'A') = 'A' and  idEmpresa = @idEmpresa")
        sqlSel.Append(" And  CodigoCliente = @Cod")
        Using cnn As New SqlConnection(StringConection)
            Try
                Using cms As New SqlCommand
                    With cms
                        .CommandType = CommandType.Text
                        .CommandText = sqlSel.ToString
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@Cod", Cod)
                        .Connection = cnn
                    End With
                    cms.Connection.Open()
                    Using dr As SqlDataReader = cms.ExecuteReader
                        Do While dr.Read
                            dgDetalle.Rows.Add(0,
                                               dr("idCliente"),
                                               dr("Codigo"),
                                               dr("RFC"),
                                               dr("Nombre"),
                                               "0",
                                               ldSerie,
                                               "0", "", "",
                                               Format$(Importe, "0.00"))
                            vResultado = True
                        Loop
                        dr.Close()
                    End Using
                End Using
            Catch ex As Exception
            Finally
                If (cnn.State = ConnectionState.Open) Then
                    cnn.Close()
                End If
            End Try

        End Using
        Return vResultado
    End Function

    Private Sub cbPlantillaFactura_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPlantillaFactura.SelectedIndexChanged
        If cargando Then
        Else
            Call BuscarDetallesPlantilla(cbPlantillaFactura.SelectedValue)
        End If
    End Sub

    ''' <summary>
    ''' Clears dgPlantilla and fills it with the detail lines of template idFact, one grid row per
    ''' line. The inner joins with Productos and UnidadMedida drop any line whose product or unit is
    ''' not found.
    ''' </summary>
    Public Sub BuscarDetallesPlantilla(ByVal idFact As Integer)

        dgPlantilla.RowCount = 0

        Dim cnn As New SqlConnection(StringConection)
        Using cnn
            Try
                Using sl As New SqlCommand
                    With sl
                        .CommandType = CommandType.Text
                        ' UnidadMedida joins the unit key and name with "|" and defaults the key
                        ' to "C62", so a null key with the name "Pieza" gives "C62|Pieza". Null
                        ' amounts and percentages are returned as 0.
                        .CommandText = "SELECT FD.idPlantillaFactura,FD.idProducto,FD.Cantidad,FD.PrecioInicial,FD.PrecioFinal,FD.PorcentajeDescuentoDetalle,FD.ImporteIVA,isnull(FD.Observaciones,'') as Observaciones, P.Producto, P.Identificador, isnull(P.Modelo,'') as Modelo,isnull(UM.CLaveUnidadMedida,'C62') + '|' + UM.UnidadMedida as UnidadMedida ,isnull(P.ClaveProdServ,'') as ClaveProdServ ,isnull(FD.PorcientoIVA,0) as PorcientoIVA ,isnull(FD.SubTotalSinDescuentoDetalle,0) as SubTotalSinDescuentoDetalle ,isnull(FD.SubTotalConDescuentoDetalle,0) as SubTotalConDescuentoDetalle ,isnull(FD.TotalDetalle,0) as TotalDetalle ,isnull(FD.DescuentoDetalle,0) as DescuentoDetalle FROM PlantillaFacturaDetalle FD, Productos P, UnidadMedida UM Where FD.idPlantillaFactura = @idFact and FD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "
                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = cnn
                    End With
                    sl.Connection.Open()
                    Using dr As SqlDataReader = sl.ExecuteReader
                        Dim vCantidad As Double
                        Dim vPrecio_Inicial As Double
                        Dim vPrecio_final As Double
                        Dim vSubtotal As Double
                        Dim vPorcentajeDesc As Double
                        Dim vDescuento As Double
                        Dim vTotalDescuento As Double
                        Dim vImporteIVA As Double
                        Dim vTotalConIVA As Double
                        Dim vUnidadMedida As String
                        Dim vObservaciones As String
                        Dim vIva As String
                        Dim vClaveProdServ As String
                        Do While dr.Read
                            vCantidad = CDbl(dr.Item("Cantidad"))
                            vPrecio_Inicial = CDbl(dr.Item("PrecioInicial"))
                            vPrecio_final = CDbl(dr.Item("PrecioFinal"))
                            vSubtotal = CDbl(dr.Item("SubTotalSinDescuentoDetalle"))
                            vPorcentajeDesc = CDbl(dr.Item("PorcentajeDescuentoDetalle"))
                            vDescuento = CDbl(dr.Item("DescuentoDetalle"))
                            vTotalDescuento = CDbl(dr.Item("SubTotalConDescuentoDetalle"))
                            vImporteIVA = CDbl(dr.Item("ImporteIVA"))
                            vTotalConIVA = CDbl(dr.Item("TotalDetalle"))
                            vUnidadMedida = CStr(dr.Item("UnidadMedida"))
                            vObservaciones = CStr(dr.Item("Observaciones"))
                            vIva = CStr(dr.Item("PorcientoIVA"))
                            vClaveProdServ = CStr(dr.Item("ClaveProdServ"))
                            ' Values are added in the grid's column order, so any change to the
                            ' column layout of dgPlantilla requires changing this list too.
                            dgPlantilla.Rows.Add(dr.Item("idProducto"),
                                        dr.Item("Identificador"),
                                        dr.Item("Modelo"),
                                        dr.Item("Producto"),
                                        vCantidad,
                                        vPrecio_Inicial,
                                        vPrecio_final,
                                        vPorcentajeDesc,
                                        vDescuento,
                                        vSubtotal,
                                        vTotalDescuento,
                                        vImporteIVA,
                                        vTotalConIVA,
                                        vUnidadMedida,
                                        vObservaciones, vClaveProdServ, vIva)
                            dgPlantilla.PerformLayout()
                        Loop
                        dr.Close()
                    End Using
                End Using
            Catch ex As Exception
                ' Errors are shown, and the grid keeps any rows added before the failure.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If (cnn.State = ConnectionState.Open) Then
                    cnn.Close()
                End If
            End Try
        End Using
    End Sub


    ''' <summary>
    ''' Runs the same lookup as the overload that takes an amount, but always writes "0.00" as the
    ''' amount. It is used for manual entry by code.
    ''' </summary>
    Private Function AgregaCliente(ByVal Cod As String) As Boolean
        Dim ldSerie As String = ""
        If cbSerie.Visible Then ldSerie = cbSerie.SelectedValue
        Dim vResultado As Boolean = False
        Dim sqlSel As New System.Text.StringBuilder
        'fs Inserta en el detalle los clientes
        sqlSel.Append("SELECT idCliente,RFC,isnull(CodigoCliente,'') as Codigo, Nombre ")
        sqlSel.Append("FROM Cliente  ")
        'fs Busca por codigo de cliente ya que es el codigo alterno
        sqlSel.Append(" Where isNull(Estatus,'A') = 'A' and  idEmpresa = @idEmpresa")
        sqlSel.Append(" And  CodigoCliente = @Cod")

        Using cnn As New SqlConnection(StringConection)
            Try
                Using cms As New SqlCommand
                    With cms
                        .CommandType = CommandType.Text
                        .CommandText = sqlSel.ToString
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@Cod", Cod)
                        .Connection = cnn
                    End With
                    cms.Connection.Open()
                    Using dr As SqlDataReader = cms.ExecuteReader
                        Do While dr.Read
                            dgDetalle.Rows.Add(0,
                                               dr("idCliente"),
                                               dr("Codigo"),
                                               dr("RFC"),
                                               dr("Nombre"),
                                               "0",
                                               ldSerie,
                                               "0", "", "", "0.00")
                            vResultado = True
                        Loop
                        dr.Close()
                    End Using
                End Using
            Catch ex As Exception

            Finally
                If (cnn.State = ConnectionState.Open) Then
                    cnn.Close()
                End If
            End Try

        End Using
        Return vResultado

    End Function
    ''' <summary>
    ''' Adds one client by the code typed in txtCodigoCliente. It requires a template, a document
    ''' type and a non-empty code that is not already in the grid.
    ''' </summary>
    Private Sub btnAgregarCliente_Click(sender As Object, e As EventArgs) Handles btnAgregarCliente.Click
        If cbPlantillaFactura.SelectedValue = 0 Then
            datos.ShowMessage("Debe seleccionar la plantilla. ", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If cbTipoDocumento.SelectedValue = 0 Then
            datos.ShowMessage("Debe seleccionar el tipo de documento. ", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim lrCliente As String = txtCodigoCliente.Text.Trim
        If lrCliente = "" Then
            datos.ShowMessage("Teclee Código ", DatosEmpresa.Nombre)
            Exit Sub
        End If
        'fs verificar que el cliente ya no exista.
        For x As Integer = 0 To dgDetalle.RowCount - 1
            If lrCliente = dgDetalle.Rows(x).Cells("clCodigo").Value Then
                datos.ShowMessage("Cliente ya está agregado. ", DatosEmpresa.Nombre)
                Exit Sub
            End If
        Next
        ' A False result covers both an unknown code and a failed query, and both are reported as
        ' "Cliente no existe".
        If AgregaCliente(lrCliente) Then
            txtCodigoCliente.Text = ""
            txtCodigoCliente.Focus()
        Else
            datos.ShowMessage("Cliente no existe. ", DatosEmpresa.Nombre)
        End If
        ' The count is refreshed whether or not a client was added.
        txtCantClientes.Text = fnCantClientes()

    End Sub

End Class
