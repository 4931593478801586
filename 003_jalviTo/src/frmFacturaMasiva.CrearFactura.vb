Imports System.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Math
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Text.RegularExpressions
Imports System.Security.Cryptography
Imports Telerik.WinControls
Imports ThoughtWorks
Imports ThoughtWorks.QRCode
Imports System.Net.Mail
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports ClassDatos
Imports ClassDatos.datos
Imports ClassCFDi_RALNEZO_V32.CFDi32
Imports ClassCFDiv33
Imports ClassCFDiv33.CFDv33

''' <summary>
''' The members the bulk invoice shares with the GAS bulk invoice: the client grid, folios and
''' templates, one invoice per client built from the template's lines, its XML, stamping,
''' printing, and the clients read from an Excel sheet (a "Codigo" column).
''' </summary>
Partial Public Class frmFacturaMasiva
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Close raises FormClosing, where a handler can cancel it. A form shown modelessly is disposed
    ''' once it closes. A form shown with ShowDialog is only hidden, so it stays in memory for the
    ''' caller to dispose.
    ''' </summary>
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes 1-based numbers into the row headers and returns the row count.
    ''' </summary>
    Private Function fnCantClientes() As Integer
        Dim CantClientes As Integer = 0
        For x = 0 To dgDetalle.RowCount - 1
            dgDetalle.Rows(x).HeaderCell.Value = (x + 1).ToString
        Next
        CantClientes = 0
        CantClientes = dgDetalle.RowCount
        Return CantClientes
    End Function

    ''' <summary>
    ''' Remove clicks on the header row (index -1) are ignored. A row with a UUID already has an
    ''' invoice and is kept.
    ''' </summary>
    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If (e.ColumnIndex > -1 AndAlso dgDetalle.Columns(e.ColumnIndex).Name = "Eliminar") Then
            If e.RowIndex >= 0 Then
                Dim rowSelect As Integer = e.RowIndex
                Dim prdUUID As String = sender.Rows(rowSelect).Cells("clUUID").Value
                If Not String.IsNullOrEmpty(prdUUID) Then
                    datos.ShowMessage("No se puede eliminar este cliente ya que tiene factura asociada. ", DatosEmpresa.Nombre)
                    Return
                End If

                dgDetalle.Rows.RemoveAt(e.RowIndex)
                ' Renumbering keeps the row headers consecutive after a removal.
                txtCantClientes.Text = fnCantClientes()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The state of chkTodos after the click decides whether every row is marked or unmarked for
    ''' invoicing.
    ''' </summary>
    Private Sub chkTodos_Click(sender As Object, e As EventArgs) Handles chkTodos.Click
        If chkTodos.Checked = True Then
            For x = 0 To dgDetalle.Rows.Count - 1
                dgDetalle.Rows(x).Cells("clFacturar").Value = True
            Next
        Else
            For x = 0 To dgDetalle.Rows.Count - 1
                dgDetalle.Rows(x).Cells("clFacturar").Value = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns id, description and abbreviation in slots 0 to 2. They stay empty strings when the
    ''' currency is not found or the query throws. Only the first matching row is used.
    ''' </summary>
    Public Function fnDatosMoneda(ByVal moneda As String) As String()
        Dim vMoneda(3) As String
        Using cnn2 As New SqlConnection(StringConection)
            Dim I As Integer
            Try
                For I = 0 To 2
                    vMoneda(I) = ""
                Next
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idMoneda,Descripcion,Abreviatura From Monedas Where Abreviatura=@Mon "
                        .Parameters.AddWithValue("@Mon", moneda)
                        .Connection = cnn2
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader()
                            dr.Read()
                            If dr.HasRows = True Then
                                vMoneda(0) = dr("idMoneda")
                                vMoneda(1) = dr("Descripcion")
                                vMoneda(2) = dr("Abreviatura")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If cnn2.State = ConnectionState.Open Then cnn2.Close()
            End Try
        End Using
        Return vMoneda
    End Function

    ''' <summary>
    ''' Returns an 11-slot array whose slots 0 to 9 start as "0". When the procedure returns no row
    ''' or throws, they stay "0", and callers treat slot 0 = "0" as "no folio row"; a throw puts its
    ''' message in slot 10. Only the first row is read. Slot 5 holds UltimoFolioUsado.
    ''' </summary>
    Private Function fnFolioDocumento(ByVal idTipoDoc As Integer, ByVal vSerie As String) As String()

        Dim vFD(10) As String
        Using cnnFD As New SqlConnection(StringConection)
            Dim I As Integer
            For I = 0 To 9
                vFD(I) = "0"
            Next
            Try

                Using cmdFD As New SqlCommand
                    With cmdFD
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 lets the command wait with no limit.
                        .CommandTimeout = 0
                        .CommandText = "SPFolioDocumento"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idTipoDoc", idTipoDoc)
                        .Parameters.AddWithValue("@Serie", vSerie)
                        .Connection = cnnFD
                        .Connection.Open()

                        Using drFD As SqlDataReader = .ExecuteReader()
                            drFD.Read()
                            If drFD.HasRows = True Then
                                vFD(0) = drFD("idEmpresaFolio")
                                vFD(1) = drFD("idEmpresa")
                                vFD(2) = drFD("idTipoDocumento")
                                vFD(3) = drFD("Serie")
                                vFD(4) = drFD("FolioInicial")
                                vFD(5) = drFD("UltimoFolioUsado")

                            End If


                        End Using
                    End With

                End Using
            Catch ex As Exception
                vFD(10) = ex.Message
            Finally
                If cnnFD.State = ConnectionState.Open Then cnnFD.Close()

            End Try
        End Using

        Return vFD
    End Function

    ''' <summary>
    ''' Exceptions are swallowed and the function then returns its default, 0.
    ''' </summary>
    Private Function DameFolio(ByVal idFact As String) As Integer
        Return fnValorMasiva("select  Folio from facturas Where idFactura =  @idFactura", "@idFactura", idFact)
    End Function

    Private Function DameMailCliente(ByVal idCli As String) As String
        Return fnValorMasiva("select  isnull(email,'') from Cliente Where idCliente =  @idCliente", "@idCliente", idCli)
    End Function

    ''' <summary>
    ''' Sums clIVA over the template rows whose clPorcientoIVA equals Tasa exactly, as a Double
    ''' comparison. It returns -1 only when that sum is negative.
    ''' </summary>
    Private Function dameImporteIVA(Tasa As Double) As Double

        Dim importeIVAacumulado As Double = 0.0

        For i As Integer = 0 To dgPlantilla.Rows.Count - 1

            If CDbl(dgPlantilla.Rows(i).Cells("clPorcientoIVA").Value) = Tasa Then
                importeIVAacumulado = importeIVAacumulado + CDbl(dgPlantilla.Rows(i).Cells("clIVA").Value)
            End If
        Next

        If importeIVAacumulado >= 0 Then
            Return importeIVAacumulado
        Else
            Return -1
        End If
    End Function

    ''' <summary>
    ''' For each selected row the steps run in this order: build the XML, take its cadena
    ''' original, seal, write the seal into the file, save the cadena and seal, stamp, then
    ''' record the UUID. Each step reads the file left by the step before it.
    ''' </summary>
    Private Sub btnTimbrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimbrar.Click

        Dim MesFactura As String = fnMesActual(Now)
        EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)

        If EsCFD = True Then
            ' The key file is deleted and rewritten on every click, so it always holds this
            ' run's DatosEmpresaCertificado.LlavePrivada.
            If File.Exists(RutaAplicacion & "pkey.key.pem") Then

                File.Delete(RutaAplicacion & "pkey.key.pem")
            End If

            If Not File.Exists(RutaAplicacion & "pkey.key.pem") Then
                Using sw As New StreamWriter(RutaAplicacion & "pkey.key.pem")

                    sw.Write(DatosEmpresaCertificado.LlavePrivada)
                    sw.Close()
                End Using
            End If
        End If


        arrDatosPlantilla = fnDameDatosPlantilla(cbPlantillaFactura.SelectedValue)

        For i = 0 To dgDetalle.Rows.Count - 1
            If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) Then
                Dim ld_Id As Integer = dgDetalle.Rows(i).Cells("clidFactura").Value
                Dim uuid As String = ""
                Dim idCliente As Integer = dgDetalle.Rows(i).Cells("clidCliente").Value
                Dim folio As Integer = dgDetalle.Rows(i).Cells("clFolio").Value
                Dim serie As String = dgDetalle.Rows(i).Cells("clSerie").Value
                Dim ArchivoXML As String = dgDetalle.Rows(i).Cells("clRutaXML").Value

                If EsCFD = True Then
                    If Not CrearArchivoXML(ArchivoXML, ld_Id, folio, serie, dgDetalle.Rows(i).Cells("clRFC").Value, dgDetalle.Rows(i).Cells("clNombre").Value, arrDatosPlantilla) Then
                        Continue For
                    End If
                    Dim vCadenaOriginal As String
                    Dim Archivoxslt1 As String

                    Archivoxslt1 = RutaAplicacion & "cadenaoriginal_3_3.xslt"
                    ' The cadena original has to be generated from the freshly written XML
                    ' before the seal is created and applied.
                    vCadenaOriginal = GeneraCadenaOriginal33(ArchivoXML, Archivoxslt1)
                    Dim selloCFDI As String = CrearSello33()
                    ' Line feeds are removed from the seal before it is stored and written
                    ' into the XML.
                    Dim selloDigital As String = selloCFDI.Replace(vbLf, "")
                    AplicarSello33(ArchivoXML, selloDigital)

                    'Guardar la cadena original en la tabla
                    Using sqlcon As New SqlConnection(StringConection)
                        sqlcon.Open()
                        Using sqlcmd As SqlCommand = sqlcon.CreateCommand

                            With sqlcmd
                                .Connection = sqlcon
                                .CommandType = CommandType.Text
                                Try
                                    ' A failed update is reported, and this row is not
                                    ' stamped.
                                    .CommandText = "Update Facturas Set CadenaOriginal = @CadenaOriginal, SelloDigital = @SelloDigital Where idFactura = @idFactura"
                                    .Parameters.AddWithValue("@CadenaOriginal", vCadenaOriginal)
                                    .Parameters.AddWithValue("@SelloDigital", selloDigital)
                                    .Parameters.AddWithValue("@idFactura", ld_Id)
                                    .ExecuteNonQuery()

                                Catch ex As Exception
                                    MessageBox.Show(ex.Message)
                                    Continue For

                                Finally
                                    If sqlcon.State = ConnectionState.Open Then
                                        sqlcon.Close()
                                    End If
                                End Try
                            End With
                        End Using
                    End Using
                    uuid = TimbradoRALNEZO(ArchivoXML, ld_Id)

                    dgDetalle.Rows(i).Cells("clUUID").Value = uuid
                End If



                ' This update also runs when the document is not a CFD, and then it stores an
                ' empty UUID. The row is matched by batch id and customer.
                Using sqlcon As New SqlConnection(StringConection)
                    sqlcon.Open()
                    Using sqlcmd As SqlCommand = sqlcon.CreateCommand
                        With sqlcmd
                            .Connection = sqlcon
                            .CommandType = CommandType.Text

                            Try

                                .CommandText = "Update FacturaMasivaDetalle Set UUID=@UUID, idFactura=@idFactura, RutaXML=@RutaXML Where idFacturaMasiva =@idFacturaMasiva and  idCliente=@idCliente"
                                .Parameters.AddWithValue("@UUID", uuid)
                                .Parameters.AddWithValue("@idFactura", ld_Id)
                                .Parameters.AddWithValue("@RutaXML", ArchivoXML)
                                .Parameters.AddWithValue("@idFacturaMasiva", txtidFacturaMasiva.Text)
                                .Parameters.AddWithValue("@idCliente", idCliente)
                                .ExecuteNonQuery()

                            Catch ex As Exception
                                MessageBox.Show(ex.Message)

                            Finally
                                If sqlcon.State = ConnectionState.Open Then
                                    sqlcon.Close()
                                End If
                            End Try

                        End With
                    End Using
                End Using

            End If
        Next
        If EsCFD = True AndAlso File.Exists(RutaAplicacion & "pkey.key.pem") Then
            File.Delete(RutaAplicacion & "pkey.key.pem")
        End If
        If Not EsCFD Then
            ShowMessage("Documentos creados correctamente", DatosEmpresa.Nombre)
        End If
        ' The button stays disabled after one pass, so the same batch cannot be stamped twice
        ' from this screen.
        btnTimbrar.Enabled = False


    End Sub

    ''' <summary>
    ''' Prints every selected row and exports each one to PDF. The selected rows are counted
    ''' first, so the progress label can show "n of total".
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        Dim ArchivoPDF As String = ""
        Dim ArchivoXML1 As String = ""
        Dim CadenaOriginalTFD As String
        Dim TotalaImprimir As Integer = 0
        Dim vidFactura As String = ""
        Dim vidMasOBarra As String = ""
        Dim rutaCadenaOriginaldelTFD As String = ""
        Dim UUIDF As String = ""
        Dim Total As String = ""
        Dim vRFC As String = ""

        rutaCadenaOriginaldelTFD = RutaAplicacion & "cadenaoriginal_TFD_1_1.xslt"


        CadenaOriginalTFD = ""

        Dim TotalImprimir As Integer = 0
        For i = 0 To dgDetalle.Rows.Count - 1
            If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) Then
                TotalImprimir += 1

            End If
        Next

        Dim ListaCadena(4) As String
        ListaCadena(0) = "Prepare la impresora. Se imprimirán "
        ListaCadena(1) = TotalImprimir.ToString
        ListaCadena(2) = " "
        ListaCadena(3) = cbTipoDocumento.Text
        ListaCadena(4) = ". ¿Desea continuar? "
        If MessageBox.Show(String.Concat(ListaCadena), DatosEmpresa.Nombre, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then Return
        lblImprimiendo.Text = "imprimiendo  "
        lblImprimiendo.Visible = True
        ' EsCFD keeps the value it was given in btnTimbrar_Click.
        If EsCFD = True Then

            For i = 0 To dgDetalle.Rows.Count - 1

                If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) Then

                    ArchivoXML1 = dgDetalle.Rows(i).Cells("clRutaXML").Value
                    vidFactura = dgDetalle.Rows(i).Cells("clidFactura").Value
                    vRFC = dgDetalle.Rows(i).Cells("clRFC").Value
                    UUIDF = dgDetalle.Rows(i).Cells("clUUID").Value
                    Total = txtTotal.Text.Replace("$", "").Replace(",", "")
                    ' The PDF path replaces every ".xml" in the XML path, and the match is
                    ' case-sensitive. A path ending in ".XML" would give the same path as the
                    ' XML file.
                    ArchivoPDF = ArchivoXML1.Replace(".xml", ".pdf")

                    ' Only rows that have a UUID get the TFD cadena, QR image and seal suffix.
                    ' Rows without one are still printed.
                    If dgDetalle.Rows(i).Cells("clUUID").Value.ToString <> "" Then
                        CadenaOriginalTFD = GeneraCadenaOriginalTFD(ArchivoXML1, rutaCadenaOriginaldelTFD)

                        'Guardar la cadena original en la tabla
                        Using sqlcon As New SqlConnection(StringConection)
                            sqlcon.Open()
                            Using sqlcmd As SqlCommand = sqlcon.CreateCommand

                                With sqlcmd
                                    .Connection = sqlcon
                                    .CommandType = CommandType.Text

                                    Try
                                        .CommandText = "Update Facturas Set CadenaOriginalTFD = @CadenaOriginalTFD Where idFactura = @idFactura"
                                        ' If() turns Nothing into "", because a parameter
                                        ' given Nothing would be sent without a value.
                                        .Parameters.AddWithValue("@CadenaOriginalTFD", If(CadenaOriginalTFD, ""))
                                        .Parameters.AddWithValue("@idFactura", vidFactura)
                                        .ExecuteNonQuery()

                                        Dim vSello As String
                                        vSello = DameSello(vidFactura)
                                        ' The QR uses the last 8 characters of the seal, so
                                        ' "...Q1w2E3r4" gives "Q1w2E3r4". Shorter seals are
                                        ' used whole.
                                        If vSello.Length > 8 Then
                                            vSello = Strings.Right(vSello, 8)
                                        End If
                                        generaImagenEncoder(vRFC, Total, UUIDF, vSello)

                                        ' The QR image is saved before ImprimirCFDI runs for
                                        ' this row. A failure in this block is reported, and
                                        ' the row is printed anyway.
                                        guardaarchivoEnBD(imagen, vidFactura)


                                    Catch ex As Exception
                                        MessageBox.Show(ex.Message)

                                    Finally
                                        If sqlcon.State = ConnectionState.Open Then
                                            sqlcon.Close()
                                        End If
                                    End Try
                                End With
                            End Using
                        End Using
                    End If
                    TotalaImprimir += 1
                    lblImprimiendo.Text = "imprimiendo " & TotalaImprimir.ToString & " de " & TotalImprimir.ToString

                    ImprimirCFDI(vidFactura, ArchivoPDF)
                End If
            Next
        Else
            For i = 0 To dgDetalle.Rows.Count - 1
                If CBool(dgDetalle.Rows(i).Cells("clFacturar").Value) Then
                    ArchivoXML1 = dgDetalle.Rows(i).Cells("clRutaXML").Value
                    vidFactura = dgDetalle.Rows(i).Cells("clidFactura").Value
                    vRFC = dgDetalle.Rows(i).Cells("clRFC").Value
                    ArchivoPDF = ArchivoXML1.Replace(".xml", ".pdf")
                    TotalaImprimir += 1
                    lblImprimiendo.Text = "imprimiendo " & TotalaImprimir.ToString & " de " & TotalImprimir.ToString
                    ImprimirNoCFDI(vidFactura, ArchivoPDF)
                End If
            Next
        End If

        lblImprimiendo.Visible = False

    End Sub

    ''' <summary>
    ''' Looks up the document type name for an invoice: its type id, then that type's name. An
    ''' invoice with no row makes i 0 before the second lookup; an error gives "".
    ''' </summary>
    Public Function fnTipoDoc(ByVal idFac As Integer) As String
        Dim i As Object = fnValorMasiva("Select idTipoDocumento from Facturas Where idfactura = @idFactura", "@idFactura", idFac)
        Return If(fnValorMasiva("Select TipoDocumento from TipoDocumento Where idTipoDocumento = @idTipoDocumento", "@idTipoDocumento", CInt(i)), "")
    End Function

    Function fnDameDatosPlantilla(idPlantilla As String) As String()
        ' An upper bound of 20 gives 21 slots. Slots 0 to 19 start as "" and slot 20 stays
        ' Nothing. Only slots 0 to 5 are filled from the query, so an unknown template returns all
        ' blanks.
        Dim arrPlantilla(20) As String

        Using _conn As New SqlConnection(StringConection)
            ' Any error returns the array with whatever slots were set before it.
            Try
                For i As Integer = 0 To 19
                    arrPlantilla(i) = ""
                Next

                Using cmd As SqlCommand = New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idPlantillaFactura,idFormaPago ,idMetodoPago,PF.idCondicionesPago,CP.CondicionesPago ,idUsoCFDi " &
                        "FROM PantillaFacturas PF left outer Join CondicionesPago CP on CP.idCondicionesPago = PF.idCondicionesPago " &
                        "WHERE idPlantillaFactura = @idPlantillaFactura"
                        .Parameters.AddWithValue("@idPlantillaFactura", idPlantilla)
                        .Connection = _conn
                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                        Using reader As SqlClient.SqlDataReader = .ExecuteReader

                            ' Read is called once, so only the first matching row is used.
                            reader.Read()

                            If reader.HasRows Then
                                arrPlantilla(0) = reader.Item("idPlantillaFactura")
                                arrPlantilla(1) = reader.Item("idFormaPago")
                                arrPlantilla(2) = reader.Item("idMetodoPago")
                                arrPlantilla(3) = reader.Item("idCondicionesPago").ToString
                                arrPlantilla(4) = reader.Item("CondicionesPago").ToString
                                arrPlantilla(5) = reader.Item("idUsoCFDi")
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                If (_conn.State = System.Data.ConnectionState.Open) Then
                    _conn.Close()
                End If
            End Try
        End Using
        Return arrPlantilla
    End Function

    Private Sub btnAgregarCliente_Click(sender As Object, e As EventArgs) Handles btnAgregarCliente.Click
        ' The manual add needs both a template and a document type.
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
            ' The duplicate test compares the trimmed code with clCodigo exactly, so the match is
            ' case-sensitive.
            If lrCliente = dgDetalle.Rows(x).Cells("clCodigo").Value Then
                datos.ShowMessage("Cliente ya está agregado. ", DatosEmpresa.Nombre)
                Exit Sub
            End If
        Next
        If AgregaCliente(lrCliente) Then
            txtCodigoCliente.Text = ""
            txtCodigoCliente.Focus()
        Else
            datos.ShowMessage("Cliente no existe. ", DatosEmpresa.Nombre)
        End If
        ' Recounts the customers in the grid after every attempt, including failed ones.
        txtCantClientes.Text = fnCantClientes()

    End Sub

    ''' <summary>
    ''' The manual add uses the same columns with a zero amount of "0.00".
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

    Private Function CrearFactura(ByVal DatosPlantilla() As String, ByVal idCliente As String, ByVal vEsCFD As Boolean, ByVal vSerie As String) As Integer
        Dim Importe As String = CStr(CDbl(txtTotal.Text.Replace("$", "").Replace(",", "")))

        Dim idFact As Integer = 0
        Dim mes As String = fnMesActual(Now)
        If Not IO.Directory.Exists(RutaArchivos & mes) Then
            IO.Directory.CreateDirectory(RutaArchivos & mes)
        End If

        Dim Folio As Integer = 0

        arrFolioDocumento = fnFolioDocumento(cbTipoDocumento.SelectedValue, vSerie)
        If arrFolioDocumento(10) IsNot Nothing Then
            MessageBox.Show(arrFolioDocumento(10))
            Return 0
        End If

        If Not arrFolioDocumento(0) = "0" Then
            Folio = CInt(arrFolioDocumento(5)) + 1
        End If

        Dim vSubTotalConIVA As Double = CDbl(txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
        Dim vSubTotal As Double = Importe - vSubTotalConIVA

        Dim n As New Numalet
        Dim Total_Letras As String
        n.MascaraSalidaDecimal = "00/100 MXN"
        n.SeparadorDecimalSalida = " PESOS "
        Total_Letras = n.ToCustomCardinal(CDbl(Importe.Replace("$", "").Replace(",", ""))).ToUpper()


        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlCommand = cn.CreateCommand
                Dim SqlString As String = ""
                Dim Transaction As SqlClient.SqlTransaction = cn.BeginTransaction()
                cmd.Connection = cn
                cmd.Transaction = Transaction

                Try

                    With cmd
                        .CommandType = CommandType.StoredProcedure
                        .CommandTimeout = 0
                        .CommandText = "SPInsertFactura"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        .Parameters.AddWithValue("@idCliente", idCliente)
                        .Parameters.AddWithValue("@idFormaPago", DatosPlantilla(1))
                        .Parameters.AddWithValue("@idMetodoPago", DatosPlantilla(2))
                        .Parameters.AddWithValue("@idCondicionesPago", DatosPlantilla(3))
                        .Parameters.AddWithValue("@Serie", vSerie)
                        .Parameters.AddWithValue("@Folio", Folio)
                        .Parameters.AddWithValue("@Fecha", FechaISO(fnFechaServidor))
                        .Parameters.AddWithValue("@FechaSAT", Format(Now, "yyyy-MM-ddTHH:mm:ss"))
                        .Parameters.AddWithValue("@SerieCertificado", DatosEmpresaCertificado.Serie)
                        .Parameters.AddWithValue("@Certificado", DatosEmpresaCertificado.Certificado)
                        .Parameters.AddWithValue("@CadenaOriginal", "")
                        .Parameters.AddWithValue("@SelloDigital", "")
                        .Parameters.AddWithValue("@PorcentajeDescuento", 0)
                        .Parameters.AddWithValue("@SubTotalAntesDescuento", vSubTotal)
                        .Parameters.AddWithValue("@ImporteDescuento", CDbl(txtTotalDescuento.Text.Replace("$", "").Replace(",", "")))
                        .Parameters.AddWithValue("@SubTotalConDescuento", vSubTotal)
                        .Parameters.AddWithValue("@ImporteIVA", vSubTotalConIVA)
                        .Parameters.AddWithValue("@Total", Importe.Replace("$", "").Replace(",", ""))
                        .Parameters.AddWithValue("@DatosEnvio", "")
                        .Parameters.AddWithValue("@Estatus", "A")
                        .Parameters.AddWithValue("@TotalLetras", Total_Letras)
                        .Parameters.AddWithValue("@ImporteIEPS", 0)
                        .Parameters.AddWithValue("@ImporteRetIVA", 0)
                        .Parameters.AddWithValue("@ImporteISR", 0)
                        .Parameters.AddWithValue("@ImporteIMCD", 0)
                        .Parameters.AddWithValue("@ImporteISSH", "0")
                        .Parameters.AddWithValue("@RutaXML", "")
                        .Parameters.AddWithValue("@idMoneda", arrMoneda(0))
                        .Parameters.AddWithValue("@TipoCambio", 1)
                        .Parameters.AddWithValue("@Facturado", vEsCFD)
                        .Parameters.AddWithValue("@NumCtaPago", "")
                        .Parameters.AddWithValue("@idUsuario", idUsuario)
                        .Parameters.AddWithValue("@Propina", "0")
                        .Parameters.AddWithValue("@LlavePrivada", DatosEmpresaCertificado.LlavePrivada)
                        .Parameters.AddWithValue("@RutaCertificado", DatosEmpresaCertificado.RutaCertificado)
                        .Parameters.AddWithValue("@idPAC", 3)
                        .Parameters.AddWithValue("@idNotaVenta", 0)
                        .Parameters.AddWithValue("@NotariaEscritura", "")
                        .Parameters.AddWithValue("@DescripcionRetencionUno", "")
                        .Parameters.AddWithValue("@ImporteRetencionUno", 0)
                        .Parameters.AddWithValue("@DescripcionRetencionDos", "")
                        .Parameters.AddWithValue("@ImporteRetencionDos", 0)
                        .Parameters.AddWithValue("@TasaRetencionUno", 0)
                        .Parameters.AddWithValue("@TasaRetencionDos", 0)
                        .Parameters.AddWithValue("@idVendedor", 0)
                        .Parameters.AddWithValue("@DescImpLocalTrasladado", "")
                        .Parameters.AddWithValue("@usoCFDi", DatosPlantilla(5))
                        .Parameters.AddWithValue("@TipoRelacion", 0)
                        .Parameters.AddWithValue("@TipoComprobante", "I")
                        .Parameters.AddWithValue("@ObservacionesReceta", "")
                        Dim p As New SqlParameter("@idFactura", SqlDbType.Int)
                        p.Direction = ParameterDirection.Output
                        cmd.Parameters.Add(p)
                        cmd.ExecuteNonQuery()
                        idFact = cmd.Parameters("@idFactura").Value.ToString
                    End With
                    cmd.CommandType = CommandType.Text
                    Dim arr As ArrayList = GuardarDetalle(idFact)
                    For Each s As SqlCommand In arr
                        Using s
                            s.Connection = cn
                            s.Transaction = Transaction
                            s.ExecuteNonQuery()
                        End Using
                    Next

                    cmd.Parameters.Clear()
                    cmd.CommandText = "Update EmpresaFolios Set UltimoFolioUsado = @Folio Where idEmpresa = @idEmpresa and idTipoDocumento = @idTipoDocumento and isnull(Serie,'') = @Serie"
                    cmd.Parameters.AddWithValue("@Folio", Folio)
                    cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                    cmd.Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                    cmd.Parameters.AddWithValue("@Serie", If(vSerie, ""))
                    cmd.ExecuteNonQuery()
                    Transaction.Commit()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Transaction.Rollback()
                    idFact = 0
                Finally
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try
            End Using
        End Using
        Return idFact
    End Function

    Private Function GuardarDetalle(ByVal idFact As Integer) As ArrayList
        Dim sqlString As String = ""
        Dim arrSqlDetalles As New ArrayList


        For X As Integer = 0 To dgPlantilla.Rows.Count - 1

            Dim idProductoCFDi As Integer = dgPlantilla.Rows(X).Cells("clidProducto").Value
            Dim identificador As String = dgPlantilla.Rows(X).Cells("clIdentificador").Value
            Dim prdNombre As String = dgPlantilla.Rows(X).Cells("clProducto").Value
            Dim CantDetalle As String = CStr(dgPlantilla.Rows(X).Cells("clCantidad").Value)
            Dim PrecioInicialDetalle As String = CStr(dgPlantilla.Rows(X).Cells("clPrecioInicial").Value)
            Dim PrecioFinalDetalle As String = CStr(dgPlantilla.Rows(X).Cells("clPrecioFinal").Value)
            Dim prdSubTotal As String = CStr(dgPlantilla.Rows(X).Cells("clSubTotalSinDesc").Value)
            Dim prdDescuentoPorciento As String = CStr(dgPlantilla.Rows(X).Cells("clPorcentajeDescuento").Value)
            Dim descuentoDetalle As String = CStr(dgPlantilla.Rows(X).Cells("clDescuento").Value)
            Dim prdTotal As String = CStr(dgPlantilla.Rows(X).Cells("clSubTotalConDesc").Value)
            Dim prdIva As String = CStr(dgPlantilla.Rows(X).Cells("clIVA").Value)
            Dim prdIeps As String = "0"
            Dim prdRetIva As String = "0"
            Dim prdIsr As String = "0"
            Dim prdImcd As String = "0"
            Dim prdIssh As String = "0"
            Dim TotalDetalle As String = CStr(dgPlantilla.Rows(X).Cells("clTotal").Value)
            Dim prdNotas As String = CStr(If(dgPlantilla.Rows(X).Cells("clObservaciones").Value, ""))
            Dim auxDescripcion As String = ""
            Dim auxCurp As String = ""
            Dim auxEducativo As String = ""
            Dim auxRVOE As String = ""
            Dim auxAduana As String = ""
            Dim auxFechaPedimento As String = ""
            Dim auxPedimento As String = ""
            Dim auxPredial As String = ""
            Dim ExistenciaFinal As String = "0"
            Dim IdSeries As String = ""
            Dim IdLotes As String = ""
            Dim impLocTrasl As String = ""
            Dim prdPorcientoIEPSDetalle As String = "0"
            Dim prdPorcientoIvaDetalle As String = dgPlantilla.Rows(X).Cells("clPorcientoIVA").Value
            Dim prdPorcientoRetIVADetalle As String = "0"
            Dim prdPorcientoISRDetalle As String = "0"
            Dim esExento As String = "0"
            Dim esPaquete As String = "0"
            Dim factorExistencia As String = "1"

            If factorExistencia = "" Then factorExistencia = "1"

            sqlString = "INSERT INTO FacturasDetalle  WITH (ROWLOCK) " _
                    & "(idFactura,idProducto,IdentificadorProducto,DescripcionProducto," _
                    & "Cantidad,PrecioInicial,PrecioFinal,PorcentajeDescuento," _
                    & " DescuentoDetalle,ImporteIVA,IEPS," _
                    & " RetIVA, ISR, IMCD, ISSH, SubTotalSinDescuentoDetalle, SubTotalConDescuentoDetalle," _
                    & " TotalDetalle, Observaciones, nombreAlumno,CURP,nivelEducativo,autRVOE, ComplementoAduana," _
                    & " ComplementoFechaPedimento,ComplementoPedimento, CuentaPredial, ExistenciaFinal," _
                    & " idProductoSeries, idProductoLotes, PorcientoIEPS,DescImpLocalTrasladado," _
                    & " PorcientoIVA, PorcientoRetIVA, PorcientoISR, Exento, esPaquete, FactorExistencia) VALUES " _
                    & "(@idFactura,@idProducto,@IdentificadorProducto,@DescripcionProducto," _
                    & "@Cantidad,@PrecioInicial,@PrecioFinal,@PorcentajeDescuento," _
                    & "@DescuentoDetalle,@ImporteIVA,@IEPS," _
                    & "@RetIVA,@ISR,@IMCD,@ISSH,@SubTotalSinDescuentoDetalle,@SubTotalConDescuentoDetalle," _
                    & "@TotalDetalle,@Observaciones,@nombreAlumno,@CURP,@nivelEducativo,@autRVOE,@ComplementoAduana," _
                    & "@ComplementoFechaPedimento,@ComplementoPedimento,@CuentaPredial,@ExistenciaFinal," _
                    & "@idProductoSeries,@idProductoLotes,@PorcientoIEPS,@DescImpLocalTrasladado," _
                    & "@PorcientoIVA,@PorcientoRetIVA,@PorcientoISR,@Exento,@esPaquete,@FactorExistencia);"

            Dim cmdDetalle As New SqlCommand(sqlString)
            With cmdDetalle.Parameters
                .AddWithValue("@idFactura", idFact)
                .AddWithValue("@idProducto", idProductoCFDi)
                .AddWithValue("@IdentificadorProducto", If(identificador, ""))
                .AddWithValue("@DescripcionProducto", If(prdNombre, ""))
                .AddWithValue("@Cantidad", CantDetalle.Replace(",", ""))
                .AddWithValue("@PrecioInicial", PrecioInicialDetalle.Replace(",", "").Replace("$", ""))
                .AddWithValue("@PrecioFinal", PrecioFinalDetalle.Replace(",", "").Replace("$", ""))
                .AddWithValue("@PorcentajeDescuento", prdDescuentoPorciento.Replace(",", ""))
                .AddWithValue("@DescuentoDetalle", descuentoDetalle.Replace(",", ""))
                .AddWithValue("@ImporteIVA", prdIva.Replace(",", "").Replace("$", ""))
                .AddWithValue("@IEPS", prdIeps.Replace(",", "").Replace("$", ""))
                .AddWithValue("@RetIVA", prdRetIva.Replace(",", "").Replace("$", ""))
                .AddWithValue("@ISR", prdIsr.Replace(",", "").Replace("$", ""))
                .AddWithValue("@IMCD", prdImcd.Replace(",", "").Replace("$", ""))
                .AddWithValue("@ISSH", prdIssh.Replace(",", "").Replace("$", ""))
                .AddWithValue("@SubTotalSinDescuentoDetalle", prdSubTotal.Replace(",", "").Replace("$", ""))
                .AddWithValue("@SubTotalConDescuentoDetalle", prdTotal.Replace(",", "").Replace("$", ""))
                .AddWithValue("@TotalDetalle", TotalDetalle.Replace(",", "").Replace("$", ""))
                .AddWithValue("@Observaciones", If(prdNotas, ""))
                .AddWithValue("@nombreAlumno", auxDescripcion)
                .AddWithValue("@CURP", auxCurp)
                .AddWithValue("@nivelEducativo", auxEducativo)
                .AddWithValue("@autRVOE", auxRVOE)
                .AddWithValue("@ComplementoAduana", auxAduana)
                .AddWithValue("@ComplementoFechaPedimento", auxFechaPedimento)
                .AddWithValue("@ComplementoPedimento", auxPedimento)
                .AddWithValue("@CuentaPredial", auxPredial)
                .AddWithValue("@ExistenciaFinal", ExistenciaFinal)
                .AddWithValue("@idProductoSeries", IdSeries)
                .AddWithValue("@idProductoLotes", IdLotes)
                .AddWithValue("@PorcientoIEPS", prdPorcientoIEPSDetalle)
                .AddWithValue("@DescImpLocalTrasladado", impLocTrasl)
                .AddWithValue("@PorcientoIVA", If(prdPorcientoIvaDetalle, ""))
                .AddWithValue("@PorcientoRetIVA", prdPorcientoRetIVADetalle)
                .AddWithValue("@PorcientoISR", prdPorcientoISRDetalle)
                .AddWithValue("@Exento", esExento)
                .AddWithValue("@esPaquete", esPaquete)
                .AddWithValue("@FactorExistencia", factorExistencia)
            End With

            arrSqlDetalles.Add(cmdDetalle)

        Next

        Return arrSqlDetalles
    End Function

    Private Function CrearArchivoXML(ByVal vArchivoXML As String, ByVal vidFactura As String, ByVal vFolio As String, ByVal vSerie As String, RFCCliente As String, NombreCliente As String, ByVal datosPlantilla As String()) As Boolean

        Dim vIVADetalles As Double
        Dim vTotalImpuestoTrasladados As Double

        Dim NuevoCFDI As Comprobante
        Dim XMLconceptos As List(Of ComprobanteConcepto)
        Dim conceptos As ComprobanteConcepto
        Dim XMLEmisor As ComprobanteEmisor
        Dim XMLconceptosImpuestosGeneral As ComprobanteImpuestos
        Dim ImpuestoTrasladosDetalle As ComprobanteImpuestosTraslado
        Dim XMLListaImpuestosT As List(Of ComprobanteImpuestosTraslado)
        Dim XMLReceptor As ComprobanteReceptor
        Dim XMLcomplemento As List(Of ComprobanteComplemento)
        Dim XMLDetalleIMpuestos As ComprobanteConceptoImpuestos
        Dim XMLListaImpuestosTrasladosDetalle As List(Of ComprobanteConceptoImpuestosTraslado)
        Dim ImpuestoTraslados As ComprobanteConceptoImpuestosTraslado

        Dim Complemento As ComprobanteComplemento

        Dim textoConcepto As String
        Dim cve As String()

        Dim ImporteConcepto As Double
        Dim tasaIva As Double
        Dim precioSinIva As Double
        Dim vHayIva As Boolean
        Dim tasaTraslado As Double

        Dim TasaIvaNeto As Double

        Dim ClaveUnidadADM As String
        Dim vUnidadTexto As String


        ImporteConcepto = CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))
        TasaIvaNeto = CDbl(txtTotalIVA.Text.Replace("$", "").Replace(",", ""))
        precioSinIva = ImporteConcepto - TasaIvaNeto

        NuevoCFDI = New Comprobante()
        NuevoCFDI.Version = "3.3"
        NuevoCFDI.TipoDeComprobante = c_TipoDeComprobante.I
        NuevoCFDI.NoCertificado = DatosEmpresaCertificado.Serie
        NuevoCFDI.Certificado = DatosEmpresaCertificado.Certificado

        NuevoCFDI.DescuentoSpecified = False
        NuevoCFDI.Fecha = Format(Now, "yyyy-MM-ddTHH:mm:ss") 'Fecha 
        NuevoCFDI.Folio = vFolio 'Folio y serie
        If Not vSerie = "" Then
            NuevoCFDI.Serie = vSerie
        End If


        NuevoCFDI.FormaPago = datosPlantilla(1)
        NuevoCFDI.FormaPagoSpecified = True
        NuevoCFDI.LugarExpedicion = DatosEmpresa.CodigoPostal 'Lugar de expedicion 
        NuevoCFDI.MetodoPago = datosPlantilla(2)
        NuevoCFDI.MetodoPagoSpecified = True
        NuevoCFDI.Moneda = "MXN"
        NuevoCFDI.Sello = ""

        NuevoCFDI.SubTotal = Format(precioSinIva, "0.00")  'SubTotal
        NuevoCFDI.Total = Format(ImporteConcepto, "0.00")  'total

        NuevoCFDI.TipoCambioSpecified = False

        XMLEmisor = New ComprobanteEmisor()
        XMLEmisor.Rfc = DatosEmpresa.RFC
        If Not DatosEmpresa.Nombre.Trim = "" Then
            XMLEmisor.Nombre = DatosEmpresa.Nombre.Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        End If
        XMLEmisor.RegimenFiscal = DatosEmpresa.ClaveRegimenFiscal
        NuevoCFDI.Emisor = XMLEmisor

        XMLReceptor = New ComprobanteReceptor()

        XMLReceptor.Rfc = RFCCliente
        XMLReceptor.Nombre = NombreCliente.Replace(".", "").Replace("(", "").Replace(")", "").Replace("/", "")
        XMLReceptor.UsoCFDI = datosPlantilla(5)

        NuevoCFDI.Receptor = XMLReceptor

        XMLconceptos = New List(Of ComprobanteConcepto)

        For r As Integer = 0 To dgPlantilla.Rows.Count - 1

            conceptos = New ComprobanteConcepto
            cve = dgPlantilla.Rows(r).Cells("clUnidadMedida").Value.ToString().Split("|")
            ClaveUnidadADM = cve(0)
            vUnidadTexto = ""
            If cve.Length > 1 Then
                vUnidadTexto = cve(1)
            End If
            conceptos.Unidad = vUnidadTexto
            conceptos.Cantidad = Format(CDbl(dgPlantilla.Rows(r).Cells("clCantidad").Value), CantidadCerosParaFormatCantidad)
            conceptos.ClaveProdServ = dgPlantilla.Rows(r).Cells("clClaveProdServ").Value 'ClaveProdServ
            conceptos.ClaveUnidad = cve(0).Trim
            textoConcepto = dgPlantilla.Rows(r).Cells("clProducto").Value.ToString & " " & dgPlantilla.Rows(r).Cells("clObservaciones").Value.ToString
            If textoConcepto.Length > 1000 Then
                textoConcepto = textoConcepto.Substring(0, 999)
            End If
            conceptos.Descripcion = textoConcepto
            conceptos.Importe = Format(CDbl(dgPlantilla.Rows(r).Cells("clSubTotalConDesc").Value), "0.00")
            conceptos.NoIdentificacion = dgPlantilla.Rows(r).Cells("clIdentificador").Value 'Identificador

            Dim valorU As Double = CDbl(Round((conceptos.Importe / conceptos.Cantidad), 6))
            conceptos.ValorUnitario = Format(valorU, "0.000000")
            conceptos.DescuentoSpecified = False

            XMLDetalleIMpuestos = New ComprobanteConceptoImpuestos
            XMLListaImpuestosTrasladosDetalle = New List(Of ComprobanteConceptoImpuestosTraslado)
            tasaIva = dgPlantilla.Rows(r).Cells("clPorcientoIVA").Value
            ImpuestoTraslados = New ComprobanteConceptoImpuestosTraslado
            ImpuestoTraslados.Impuesto = "002"
            ImpuestoTraslados.Base = conceptos.Importe
            ImpuestoTraslados.Importe = Format(CDbl(dgPlantilla.Rows(r).Cells("clIVA").Value), "0.00")
            ImpuestoTraslados.ImporteSpecified = True
            ImpuestoTraslados.TasaOCuota = Format(tasaIva, "0.000000")
            ImpuestoTraslados.TasaOCuotaSpecified = True
            ImpuestoTraslados.TipoFactor = c_TipoFactor.Tasa
            XMLListaImpuestosTrasladosDetalle.Add(ImpuestoTraslados)

            If XMLListaImpuestosTrasladosDetalle.Count > 0 Then
                XMLDetalleIMpuestos.Traslados = XMLListaImpuestosTrasladosDetalle.ToArray
            End If
            conceptos.Impuestos = XMLDetalleIMpuestos
            XMLconceptos.Add(conceptos)
        Next
        NuevoCFDI.Conceptos = XMLconceptos.ToArray

        XMLconceptosImpuestosGeneral = New ComprobanteImpuestos()

        vIVADetalles = TasaIvaNeto
        vTotalImpuestoTrasladados = 0.0
        vHayIva = False

        XMLListaImpuestosT = New List(Of ComprobanteImpuestosTraslado)

        Using sqlcon As New SqlConnection(StringConection)
            Try
                Using sqlcmd As New SqlCommand()
                    With sqlcmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT sum(importeiva) as Importe, isnull(PorcientoIva,0) as tasa  " _
                                    + " FROM FacturasDetalle  " _
                                    + " where idFactura = @idFact and isnull(Exento,0) = 0 and isnull(esPaquete,0) <> -1 and PrecioInicial<> 0 and TotalDetalle <> 0 " _
                                    + " group by isnull(PorcientoIva,0)  "
                        .Parameters.AddWithValue("@idFact", vidFactura)
                        .Connection = sqlcon
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                        Using sdr As SqlDataReader = .ExecuteReader
                            While sdr.Read
                                tasaTraslado = CDbl(sdr("tasa"))

                                ImpuestoTrasladosDetalle = New ComprobanteImpuestosTraslado
                                ImpuestoTrasladosDetalle.Importe = Format(dameImporteIVA(tasaTraslado), "0.00")
                                ImpuestoTrasladosDetalle.Impuesto = "002"
                                ImpuestoTrasladosDetalle.TasaOCuota = Format(tasaTraslado, "0.000000")
                                ImpuestoTrasladosDetalle.TipoFactor = c_TipoFactor.Tasa
                                XMLListaImpuestosT.Add(ImpuestoTrasladosDetalle)
                                vHayIva = True
                            End While
                        End Using
                    End With
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Return False
            Finally
                If sqlcon.State = ConnectionState.Open Then
                    sqlcon.Close()
                End If
            End Try
        End Using

        If XMLListaImpuestosT.Count > 0 Then
            XMLconceptosImpuestosGeneral.Traslados = XMLListaImpuestosT.ToArray
        End If

        If vHayIva = True Then
            XMLconceptosImpuestosGeneral.TotalImpuestosTrasladados = Format(vIVADetalles, "0.00")
            XMLconceptosImpuestosGeneral.TotalImpuestosTrasladadosSpecified = True
        Else
            XMLconceptosImpuestosGeneral.TotalImpuestosTrasladadosSpecified = False
        End If

        If Not (XMLconceptosImpuestosGeneral.Retenciones Is Nothing And XMLconceptosImpuestosGeneral.Traslados Is Nothing And XMLconceptosImpuestosGeneral.TotalImpuestosTrasladadosSpecified = False And XMLconceptosImpuestosGeneral.TotalImpuestosRetenidosSpecified = False) Then
            NuevoCFDI.Impuestos = XMLconceptosImpuestosGeneral
        End If

        XMLcomplemento = New List(Of ComprobanteComplemento)
        Complemento = New ComprobanteComplemento
        XMLcomplemento.Add(Complemento)

        NuevoCFDI.Complemento = XMLcomplemento.ToArray

        Try
            Dim lNameSpace As New XmlSerializerNamespaces()
            lNameSpace.Add("cfdi", "http://www.sat.gob.mx/cfd/3")
            lNameSpace.Add("xsi", "http://www.w3.org/2001/XMLSchema-instance")
            Dim serializer2 As New XmlSerializer(GetType(Comprobante))
            Using writer As New StreamWriter(vArchivoXML)
                serializer2.Serialize(writer, NuevoCFDI, lNameSpace)
                writer.Close()
            End Using
            Return True
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            Return False
        End Try

    End Function

    Private Sub btnSeleccionarExcel_Click(sender As Object, e As EventArgs) Handles btnSeleccionarExcel.Click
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
        CargarClientesExcel(ldRutaXLS)
    End Sub

    ''' <summary>
    ''' Adds the clients of the sheet's "Codigo" column (its first row gives the column names), one
    ''' row per code, up to the first empty code.
    ''' </summary>
    Friend Sub CargarClientesExcel(ByVal ldRutaXLS As String)
        Dim lrNombreHojaExcel As String = ObtenerNombrePrimeraHoja(ldRutaXLS)
        Try
            Dim DtSet As New DataSet
            LeerHojaExcel(ldRutaXLS, lrNombreHojaExcel, DtSet)
            Dim dv As New DataView(DtSet.Tables(0))
            Dim dvClientes As DataTable = dv.ToTable(True, "Codigo")
            For r As Integer = 0 To dvClientes.Rows.Count - 1
                Dim lrCodigo As String = dvClientes.Rows(r).Item("Codigo").ToString
                If lrCodigo = "" Then Exit For
                AgregaCliente(lrCodigo)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
        txtCantClientes.Text = fnCantClientes()
    End Sub

    ''' <summary>
    ''' Returns the stored seal. Nothing is returned when the invoice is not found or the query
    ''' throws.
    ''' </summary>
    Private Function DameSello(ByVal idFact As String) As String
        Return fnValorMasiva("select  SelloDigital from facturas Where idFactura =  @idFactura", "@idFactura", idFact)
    End Function

    ''' <summary>The first value a one-parameter query returns; Nothing when it returns none, a null or fails.</summary>
    Private Function fnValorMasiva(ByVal Consulta As String, ByVal Parametro As String, ByVal Valor As Object) As Object
        Try
            Using cn As New SqlConnection(StringConection), cmd As New SqlCommand(Consulta, cn)
                cmd.Parameters.AddWithValue(Parametro, Valor)
                cn.Open()
                Dim v As Object = cmd.ExecuteScalar()
                Return If(IsDBNull(v), Nothing, v)
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

End Class
