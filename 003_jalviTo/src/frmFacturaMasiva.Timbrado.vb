' Covers the save, reload, stamping and printing steps of a mass-invoicing form. Saving validates
' the header, then creates or reuses one invoice per grid row and gives each row its folio and XML
' path. It then persists the batch through GuardarFactura and unlocks the stamp, print and mail
' buttons. BuscarDetallesFacturaMasiva refills the grid from FacturaMasivaDetalle and ticks each
' row whose UUID is non-empty; the print loop later reads that tick. TimbradoRALNEZO sends one XML
' file to the stamping web service, overwrites the file with the stamped result, and records the
' stamp in one transaction.
Imports System.Xml
Imports System.Data.SqlClient
Imports ClassCFDi_RALNEZO_V32
Imports System.ServiceProcess
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports ClassDatos

Partial Public Class frmFacturaMasiva
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Checks run in this order: document type, process name, then at least one grid row. Each
    ''' failure focuses the field to correct and exits before any invoice is created.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' A SelectedValue of 0 is treated as no document type chosen.
        If cbTipoDocumento.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el tipo de documento.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbTipoDocumento.Focus()
            Exit Sub
        End If
        If txtNombre.Text = "" Then
            MessageBox.Show("Escriba el nombre del proceso de factura masiva.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtNombre.Focus()
            Exit Sub
        End If

        If dgDetalle.RowCount = 0 Then
            MessageBox.Show("Capture al menos un cliente.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCodigoCliente.Focus()
            Exit Sub
        End If

        ' The value fnMesActual gives for the current time becomes part of every XML path built
        ' below, so files follow the save date.
        Dim vMesActual As String = fnMesActual(Now)
        Dim vidCliente As Integer
        ' EsCFD and arrDatosPlantilla are form-level values set once here and passed to
        ' CrearFactura for every row in the loop.
        EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)
        arrDatosPlantilla = fnDameDatosPlantilla(cbPlantillaFactura.SelectedValue)
        Dim idFactura As Integer
        Dim Folio As Integer
        Dim RutaXML As String
        ' One invoice is created per grid row before GuardarFactura runs. If the save fails, those
        ' invoices already exist and are reused on the next attempt.
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            vidCliente = dgDetalle.Rows(i).Cells("clidCliente").Value
            ' Appending "" turns a Nothing cell into an empty string, and Val("") is 0. An empty
            ' cell therefore means no invoice exists yet, and CrearFactura runs for that row.
            idFactura = CInt(Val(dgDetalle.Rows(i).Cells("clidFactura").Value & ""))
            If idFactura = 0 Then idFactura = CrearFactura(arrDatosPlantilla, vidCliente, EsCFD, dgDetalle.Rows(i).Cells("clSerie").Value)
            ' Writing the id back into the row is what lets a later attempt skip CrearFactura for
            ' this row.
            dgDetalle.Rows(i).Cells("clidFactura").Value = idFactura
            ' The folio is read back from the database, so it is whatever number CrearFactura
            ' assigned.
            Folio = DameFolio(idFactura)

            dgDetalle.Rows(i).Cells("clFolio").Value = Folio
            ' For example, with type text "Factura" and folio 152, the path ends in "Factura_"
            ' followed by the company RFC and "_152.xml", appended to RutaArchivos and the month
            ' value.
            RutaXML = RutaArchivos & vMesActual & cbTipoDocumento.Text & "_" & DatosEmpresa.RFC & "_" & Folio & ".xml"
            dgDetalle.Rows(i).Cells("clRutaXML").Value = RutaXML
            ' Single quotes are doubled so that a path containing an apostrophe still forms a
            ' valid SQL literal.
            EjecutarQuerySinResultados("Update Facturas set RutaXML ='" & RutaXML.Replace("'", "''") & "' Where idFactura = " & idFactura)
        Next

        ' The buttons change only when GuardarFactura returns True. Otherwise Guardar stays
        ' enabled for another attempt.
        If GuardarFactura() Then
            datos.ShowMessage("Guardado correctamente", DatosEmpresa.Nombre)

            btnGuardar.Enabled = False
            btnTimbrar.Enabled = True
            btnImprimir.Enabled = True
            btnMail.Enabled = True

        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        ' The form stays disabled while the search dialog is open modally, and is re-enabled after
        ' the client count is refreshed from fnCantClientes.
        Me.Enabled = False
        Dim frmB As New frmBuscarFacturaMasiva()
        frmB.StartPosition = FormStartPosition.CenterScreen
        frmB.ShowDialog()
        frmB.Dispose()
        frmB = Nothing
        GC.Collect()

        txtCantClientes.Text = fnCantClientes()
        Me.Enabled = True

    End Sub

    Public Sub BuscarDetallesFacturaMasiva(ByVal idFactMasiva As Integer)
        ' Clearing the rows first means a reload replaces the grid contents instead of appending
        ' to them.
        dgDetalle.RowCount = 0
        Using cnE As SqlConnection = New SqlConnection(StringConection)
            Try
                Using cmdSelect As New SqlCommand
                    With cmdSelect
                        .CommandType = CommandType.Text
                        ' Only Serie and Importe are null-guarded. A NULL in UUID, RutaXML, Folio
                        ' or the text columns throws, and the Catch stops loading with an error
                        ' message, with only the rows read so far shown.
                        .CommandText = "SELECT idFacturaMasivaDetalle ,idFacturaMasiva ,idCliente ,Codigo ,RFC ,Nombre ,idFactura ,isnull(Serie,'') as Serie ,Folio ,UUID ,RutaXML ,isnull(Importe,0) as Importe FROM FacturaMasivaDetalle Where idFacturaMasiva = @idFacturaMasiva"
                        .Parameters.AddWithValue("@idFacturaMasiva", idFactMasiva)
                        .Connection = cnE
                        .Connection.Open()
                        Dim idFacturaMasivaDetalle As Integer
                        Dim idFacturaMasiva As Integer
                        Dim idCliente As Integer
                        Dim Codigo As String
                        Dim RFC As String
                        Dim Nombre As String
                        Dim idFactura As Integer
                        Dim Serie As String
                        Dim Folio As Integer
                        Dim RutaXML As String
                        Dim Importe As String
                        Dim Facturar As Boolean
                        Dim vUUID As String
                        Using drSelect As SqlDataReader = .ExecuteReader()

                            Do While drSelect.Read
                                idFacturaMasivaDetalle = drSelect("idFacturaMasivaDetalle")
                                idFacturaMasiva = drSelect("idFacturaMasiva")
                                idCliente = drSelect("idCliente")
                                idFactura = drSelect("idFactura")
                                Folio = drSelect("Folio")
                                Serie = drSelect("Serie")
                                Codigo = drSelect("Codigo")
                                RFC = drSelect("RFC")
                                Nombre = drSelect("Nombre")
                                vUUID = drSelect("UUID")
                                RutaXML = drSelect("RutaXML")
                                ' Importe is held as a String, so the grid receives the amount's
                                ' text form.
                                Importe = drSelect("Importe")

                                Facturar = False
                                ' A row is ticked exactly when its UUID is non-empty. For example,
                                ' UUID "" leaves clFacturar unticked, so btnImprimirAgua skips
                                ' that row.
                                If vUUID = "" Then Facturar = False Else Facturar = True
                                ' The argument order must match the grid's column order: tick,
                                ' client id, code, RFC, name, invoice id, series, folio, UUID, XML
                                ' path, amount.
                                dgDetalle.Rows.Add(Facturar, idCliente, Codigo, RFC, Nombre, idFactura, Serie, Folio, vUUID, RutaXML, Importe)

                                dgDetalle.PerformLayout()
                            Loop
                            drSelect.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The connection is closed here even when reading fails partway through.
                If cnE.State = ConnectionState.Open Then
                    cnE.Close()
                End If
            End Try
        End Using
    End Sub

    Private Sub dgDetalle_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgDetalle.RowHeaderMouseClick
        ' The row's document, once made, gets its PDF beside its XML (frmImprimirFacturaMasiva).
        If e.RowIndex < 0 OrElse Val(dgDetalle.Rows(e.RowIndex).Cells("clidFactura").Value) = 0 Then Exit Sub
        ' The PDF path is the XML path with ".xml" replaced, so "…_152.xml" becomes "…_152.pdf".
        Using frmPDF As New frmImprimirFacturaMasiva(CInt(dgDetalle.Rows(e.RowIndex).Cells("clidFactura").Value), CStr(dgDetalle.Rows(e.RowIndex).Cells("clRutaXML").Value).Replace(".xml", ".pdf"))
            frmPDF.ShowDialog()
        End Using
    End Sub


    ''' <summary>
    ''' Returns Nothing if there is no connection, no stamps left or the database write fails. It
    ''' returns "" if the service reports no stamp, and respuesta(0) when reading the response
    ''' throws. Otherwise it returns element 1 of the response. vidFact is passed as text to the
    ''' invoice id parameter.
    ''' </summary>
    Private Function TimbradoRALNEZO(vArchivoXML As String, vidFact As String) As String

        Cursor.Current = Cursors.WaitCursor

        Dim Mensaje As String = ""
        Dim vFechaTimbrado As String
        Dim TimbresDisponibles As Integer
        Dim UUID As String = ""
        Dim SelloDigitalSAT As String
        Dim NumeroCertificadoSAT As String
        Dim CadenaOriginalSAT As String
        Dim xml As String
        Dim RFC_PAC As String
        ' Connectivity is checked before the file is loaded or any stamp is counted.
        If IsConnectionAvailable() = False Then
            datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Exit Function
        End If

        'Verificamos que haya timbres disponibles en nuestra Clave del Cliente
        TimbresDisponibles = fnTimbreDisponible()
        If TimbresDisponibles = 0 Then
            datos.ShowErrorMessage("Se agotaron los timbres. " & DatosEmpresa.MensajeProveedor, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Exit Function
        End If

        ' cfdiBase holds the file path. That same file is loaded here and overwritten with the
        ' stamped XML on success.
        cfdiBase = vArchivoXML
        SelloDigitalSAT = ""
        NumeroCertificadoSAT = ""
        vFechaTimbrado = ""
        CadenaOriginalSAT = ""
        xml = ""
        RFC_PAC = ""

        Dim documento As New XmlDocument()
        documento.Load(cfdiBase)
        Dim _timbrado As New com.talbezo.timbradodcs.FacturacionRALNEZO
        Dim respuesta() As String
        ' The document is sent as its OuterXml string, and the returned array is read by position
        ' below.
        respuesta = _timbrado.TimbrarCFDI(documento.OuterXml, DatosEmpresa.RFC, "NIP_PLACEHOLDER", "PASSWORD_PLACEHOLDER", 1, "1")                        'TimbrarCFDI (xml, strrfc, NIP, pwd, Type_Cancelación, folio)
        ' If the array has fewer than six entries, an index throws. The Catch then shows element 0
        ' as the error text and keeps it as the return value.
        Try
            SelloDigitalSAT = respuesta(3)              'SELLO_DIGITAL_SAT
            NumeroCertificadoSAT = respuesta(4)         'NUMERO_CERTIFICADO_SAT
            vFechaTimbrado = respuesta(2)               'FECHA_TIMBRADO
            CadenaOriginalSAT = respuesta(1)            'CADENA_ORIGINAL_SAT
            xml = respuesta(0)
            RFC_PAC = respuesta(5)
            ' A non-empty element 1 is the success test. Only then is the file replaced with
            ' element 0 and element 1 taken as the UUID.
            If CadenaOriginalSAT <> "" Then
                documento.LoadXml(xml)
                documento.Save(cfdiBase)
                UUID = CadenaOriginalSAT
            End If
        Catch ex As Exception
            UUID = respuesta(0)
            datos.ShowErrorMessage(UUID, DatosEmpresa.Nombre)
        End Try

        ' The same test gates the database work. DescuentaTimbre is called before the transaction
        ' and outside it.
        If CadenaOriginalSAT <> "" Then
            ModuleCancelaciones.DescuentaTimbre(DatosEmpresa.idSYBERIA) 'descuenta el timbre a SYBERIA

            Using cn As SqlConnection = New SqlConnection(StringConection)
                cn.Open()
                Using cmd As SqlCommand = cn.CreateCommand()
                    Dim transaction As SqlTransaction
                    ' Both statements run in one transaction, so the invoice update and the stamp
                    ' movement commit or roll back together.
                    transaction = cn.BeginTransaction()
                    Try
                        With cmd
                            .Connection = cn
                            .Transaction = transaction
                            .CommandType = CommandType.Text
                            .CommandText = "Update Facturas Set UUID = @UUIDFactura,SelloSat = @SelloSat,noCertificadoSAT = @noCertificadoSAT,FechaTimbrado = @FechaTimbrado,RFC_PAC = @RFC_PAC Where idFactura = @idFacturaTimbrada"
                            .Parameters.AddWithValue("@UUIDFactura", CadenaOriginalSAT)
                            .Parameters.AddWithValue("@SelloSat", SelloDigitalSAT)
                            .Parameters.AddWithValue("@noCertificadoSAT", NumeroCertificadoSAT)
                            .Parameters.AddWithValue("@FechaTimbrado", vFechaTimbrado)
                            .Parameters.AddWithValue("@RFC_PAC", RFC_PAC)
                            .Parameters.AddWithValue("@idFacturaTimbrada", vidFact)
                            .ExecuteNonQuery()

                            ' The same command is reused, and the update's parameters stay in its
                            ' collection. That is why the update uses @UUIDFactura and
                            ' @idFacturaTimbrada, so they do not clash with @UUID and @idFactura
                            ' here.
                            .CommandText = "INSERT INTO MovimientosTimbres (idEmpresaTimbre,idFactura,UUID ,Estatus) VALUES ( @idEmpresaTimbre,@idFactura,@UUID,@Estatus)"
                            .Parameters.AddWithValue("@idEmpresaTimbre", TimbresDisponibles)
                            .Parameters.AddWithValue("@idFactura", vidFact)
                            .Parameters.AddWithValue("@UUID", CadenaOriginalSAT)
                            ' Each new stamp movement is written with status "A".
                            .Parameters.AddWithValue("@Estatus", "A")
                            .ExecuteNonQuery()
                        End With
                        transaction.Commit()
                    Catch ex As Exception
                        ' The error is shown after rollback and Nothing is returned, since
                        ' neither row was written.
                        transaction.Rollback()
                        datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                        UUID = Nothing
                    Finally
                        If cn.State = ConnectionState.Open Then
                            cn.Close()
                        End If
                    End Try
                End Using
            End Using
        End If

        ' The main window title is refreshed after every attempt that passed the connection and
        ' stamp checks.
        frmPrincipal.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
        Cursor.Current = Cursors.Default

        Return UUID

    End Function

    Private Sub cbTipoDocumento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoDocumento.SelectedIndexChanged
        ' While cargando is True, changing the type neither reloads series nor changes the button
        ' caption.
        If cargando = False Then

            FillSeries(cbSerie, cbTipoDocumento.SelectedValue)

            EsCFD = fnVerificarSiEsCFD(cbTipoDocumento.SelectedValue)

            ' The series selector and its label are shown only when FillSeries added at least one
            ' series for this type.
            If cbSerie.Items.Count > 0 Then
                cbSerie.Visible = True
                lblSeleccione.Visible = True
            Else
                cbSerie.Visible = False
                lblSeleccione.Visible = False
            End If

            ' CFD types label the action "Timbrar"; other types label it "Crear".
            If EsCFD Then
                btnTimbrar.Text = "Timbrar"
            Else
                btnTimbrar.Text = "Crear"
            End If

        End If
    End Sub

    Private Sub btnImprimirAgua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimirAgua.Click
        Dim Archivo As String = ""
        Dim xmlFact As String = ""
        Dim idFact As String = ""
        Dim RFC As String = ""
        Dim cuantos As Integer = 0
        Dim contador As Integer = 0

        ' The first pass counts ticked rows so the prompt and the progress label can show "n of
        ' total".
        For i As Integer = 0 To dgDetalle.Rows.Count - 1

            If dgDetalle.Rows(i).Cells("clFacturar").Value Then
                cuantos += 1
            End If

        Next

        ' Answering No exits before anything is printed.
        If MessageBox.Show("Prepare la impresora. Se imprimirán " & cuantos.ToString & " " & cbTipoDocumento.Text & ". ¿Desea continuar? ", DatosEmpresa.Nombre, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        lblImprimiendo.Text = "imprimiendo  "
        lblImprimiendo.Visible = True
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            If dgDetalle.Rows(i).Cells("clFacturar").Value Then
                xmlFact = dgDetalle.Rows(i).Cells("clRutaXML").Value
                ' idFact is a String, and it is converted to Integer when passed to ImprimirAgua.
                idFact = dgDetalle.Rows(i).Cells("clidFactura").Value
                RFC = dgDetalle.Rows(i).Cells("clRFC").Value
                ' The PDF goes beside the XML, using the same extension swap as the row-header
                ' click.
                Archivo = xmlFact.Replace(".xml", ".pdf")
                contador += 1
                lblImprimiendo.Text = "imprimiendo " & contador.ToString & " de " & cuantos.ToString
                ImprimirAgua(idFact, Archivo)
            End If
        Next

        lblImprimiendo.Visible = False

    End Sub

    Private Sub ImprimirAgua(ByVal ld_idFactura As Integer, ByVal ld_ArchivoPDF As String)
        ' The connection is handed to SqlHelper.FillDataset and disposed in Finally. There is no
        ' Catch, so an exception reaches the loop in btnImprimirAgua_Click and ends it.
        Dim cn As SqlConnection = New SqlConnection(StringConection)

        Try
            Dim ls_Store As String = "SPFactura"
            Dim arrTablas(0) As String
            Dim params(0) As SqlParameter
            Dim ds As New DataSet()

            params(0) = New SqlParameter("@idFactura", SqlDbType.Int)
            params(0).Value = ld_idFactura
            ' The name "tbl" must match the table name read back in SetDataSource.
            arrTablas(0) = "tbl"

            SqlHelper.FillDataset(cn, CommandType.StoredProcedure, ls_Store, ds, arrTablas, params)

            Dim r As ReportDocument = New crAguaMediaCarta
            r.SetDataSource(ds.Tables("tbl"))

            ' Prints one uncollated copy; a page range of 0 to 0 prints all pages.
            r.PrintToPrinter(1, False, 0, 0)

            ' EnviarMail is always True here, so the PDF export is always configured.
            Dim EnviarMail As Boolean = True

            If EnviarMail = True Then
                Dim rDestination As New DiskFileDestinationOptions()
                Dim rExportOptions As ExportOptions = r.ExportOptions
                'Establecemos el nombre del archivo
                rDestination.DiskFileName = ld_ArchivoPDF
                'Con esta propiedad establecemos a donde queremos exportar el archivo
                With rExportOptions
                    .DestinationOptions = rDestination
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    'Seleccionamos el formato de salida
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                End With

                ' With an empty path the export is skipped, but the printout has already been
                ' sent.
                If ld_ArchivoPDF <> "" Then
                    r.Export()
                End If

            End If
            ' The report is closed and disposed after both printing and export.
            r.Close()
            r.Dispose()
            r = Nothing

        Finally
            If cn IsNot Nothing Then
                cn.Dispose()
            End If
        End Try
    End Sub

End Class
