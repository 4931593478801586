' Stamps one payroll receipt's CFDI XML through an external stamping service and records the
' outcome. The receipt's XML file is loaded and sent as text to TimbrarCFDI, which returns a
' string array holding the stamped XML, UUID, stamp date, seal, SAT certificate number and the
' certifier's RFC. On success, the stamped XML overwrites the original file, the file is renamed
' to an RFC-plus-series-and-folio path, and three database statements run in one transaction. The
' form-level cfdiBase field holds the file path between loading and saving.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Math
Imports System.Xml
Imports Ionic.Zip
Imports Telerik.WinControls.UI
Imports jalviTo.com.talbezo.timbradodcs
Partial Public Class frmRecibosNomina33
    Inherits ShapedForm

#Region "Clases"

#End Region


#Region "Timbrar"
    ''' <summary>
    ''' Returns True only when the service gave a non-empty UUID, the stamped XML was saved and the
    ''' database transaction committed.
    ''' </summary>
    Private Function TimbradoRALNEZO(ByVal vRecibo As TDatosRecibo) As Boolean
        Cursor.Current = Cursors.WaitCursor
        Dim Exito As Boolean = False
        Dim Errores As String = ""
        Dim FechaTimbrado As String
        ' The count is read once and reused later as the @idEmpresaTimbre value of the insert.
        Dim TimbresDisponibles As Integer = fnTimbreDisponible()

        ' Only a count of exactly zero stops here; any other value goes on to stamping.
        If TimbresDisponibles = 0 Then
            datos.ShowErrorMessage("Se agotaron los timbres. " & DatosEmpresa.MensajeProveedor, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
        Else
            ' The later Save writes to this same path, so the unstamped file is replaced by the
            ' stamped one.
            cfdiBase = vRecibo.RutaXML

            Dim SelloTFD As String = ""
            Dim sCertificadoSAT As String = ""
            Dim CodEstatus As String = ""
            Dim UUID As String = ""
            Dim CadenaTimbrada As String = ""
            Dim RfcProvCertif As String = ""


            Dim CFDI As New XmlDocument
            CFDI.Load(cfdiBase)

            Dim RALNEZO As New FacturacionRALNEZO
            Dim vTimbrado() As String
            ' Result layout: index 0 is the stamped XML, 1 the UUID, 2 the stamp date, 3 the seal,
            ' 4 the SAT certificate number and 5 the certifier's RFC. This call sits outside the
            ' Try, so its exceptions are not caught here.
            vTimbrado = RALNEZO.TimbrarCFDI(CFDI.OuterXml, DatosEmpresa.RFC, "TIMBRADO_PASSWORD", "TIMBRADO_USER", 1, "1")
            Try
                SelloTFD = vTimbrado(3)
                sCertificadoSAT = vTimbrado(4)
                FechaTimbrado = vTimbrado(2)
                UUID = vTimbrado(1)
                CadenaTimbrada = vTimbrado(0)
                RfcProvCertif = vTimbrado(5)
                ' An empty UUID leaves Exito False without any message being shown.
                If UUID <> "" Then
                    ' Replaces the loaded document with the stamped XML so that Save persists the
                    ' stamped version.
                    CFDI.LoadXml(CadenaTimbrada)

                    CFDI.Save(cfdiBase)
                    Exito = True
                End If
            Catch ex As Exception
                Exito = False
                ' If the UUID was already read, it prefixes the exception text; otherwise element
                ' 0 is shown as the service's message.
                Errores = If(UUID <> "", UUID & ": " & ex.Message, vTimbrado(0))
                datos.ShowErrorMessage(Errores, DatosEmpresa.Nombre)
            End Try
            If Exito = True Then

                ' This runs before and outside the transaction, so a rollback below does not undo
                ' it.
                DescuentaTimbre(DatosEmpresa.idSYBERIA)
                Using con As New SqlConnection(StringConection)
                    con.Open()
                    Using cmd As SqlCommand = con.CreateCommand()
                        Dim transaction As SqlTransaction
                        ' Comienza la transacción local 
                        transaction = con.BeginTransaction()

                        Dim RutaPago As String = fnRutaNominaActual(vRecibo.FechaPago)
                        ' The new name is built from the pay-date folder, RFC, series and folio;
                        ' for example, series "A" with folio 15 gives RFC_A15.xml. The rename also
                        ' happens outside the transaction.
                        Dim RutaXML = RutaArchivosNomina & RutaPago & DatosEmpresa.RFC & "_" & vRecibo.Serie & vRecibo.Folio & ".xml"
                        If (File.Exists(vRecibo.RutaXML)) Then
                            Rename(vRecibo.RutaXML, RutaXML)
                            vRecibo.RutaXML = RutaXML
                        End If
                        ' Debe Asignar la transacción al comando.
                        Try
                            With cmd
                                .Connection = con
                                .Transaction = transaction

                                .CommandType = CommandType.Text
                                .CommandText = "Update NOMINA_Movimientos Set UUID = @UUID" _
                                                & ",SelloSat = @SelloSat,noCertificadoSAT = @noCertificadoSAT" _
                                                & ",FechaTimbrado = @FechaTimbrado" _
                                                & ",Serie = @Serie" _
                                                & ",Folio = @Folio" _
                                                & ",RutaXML = @RutaXML" _
                                                & ",RFC_PAC = @RFC_PAC" _
                                                & " Where idNominaMovimiento = @idNominaMovimiento"
                                .Parameters.AddWithValue("@UUID", UUID)
                                .Parameters.AddWithValue("@SelloSat", SelloTFD)
                                .Parameters.AddWithValue("@noCertificadoSAT", sCertificadoSAT)
                                .Parameters.AddWithValue("@FechaTimbrado", FechaTimbrado)
                                .Parameters.AddWithValue("@Serie", vRecibo.Serie)
                                .Parameters.AddWithValue("@Folio", vRecibo.Folio)
                                ' The new path is stored even when the old file did not exist and
                                ' no rename took place.
                                .Parameters.AddWithValue("@RutaXML", RutaXML)
                                .Parameters.AddWithValue("@RFC_PAC", RfcProvCertif)
                                .Parameters.AddWithValue("@idNominaMovimiento", vRecibo.idNominaMovimiento)
                                .ExecuteNonQuery()
                                ' The same command object is reused, so parameters are cleared
                                ' before each statement; @UUID and @idNominaMovimiento are added
                                ' again for the insert.
                                .Parameters.Clear()

                                cmd.CommandText = "Update EmpresaFolios Set UltimoFolioUsado = @UltimoFolioUsado Where idEmpresa = @idEmpresa and idTipoDocumento = @idTipoDocumento"
                                cmd.Parameters.AddWithValue("@UltimoFolioUsado", vRecibo.Folio)
                                cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                                ' The document type comes from the form's current combo box
                                ' selection.
                                cmd.Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                                cmd.ExecuteNonQuery()
                                cmd.Parameters.Clear()

                                'Agrega el timbre usado
                                .CommandText = "INSERT INTO MovimientosTimbresNomina (idEmpresaTimbre,idNominaMovimiento,UUID ,Estatus) VALUES ( @idEmpresaTimbre,@idNominaMovimiento,@UUID,@Estatus)"
                                .Parameters.AddWithValue("@idEmpresaTimbre", TimbresDisponibles)
                                .Parameters.AddWithValue("@idNominaMovimiento", vRecibo.idNominaMovimiento)
                                .Parameters.AddWithValue("@UUID", UUID)
                                .Parameters.AddWithValue("@Estatus", "A")
                                .ExecuteNonQuery()
                            End With
                            ' The three statements are committed together; on failure they are
                            ' rolled back and Exito is set to False.
                            transaction.Commit()
                        Catch ex As Exception
                            Exito = False
                            transaction.Rollback()
                            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                        Finally
                            ' Closes the connection whether the statements committed or rolled
                            ' back.
                            If con.State = ConnectionState.Open Then
                                con.Close()
                            End If
                        End Try
                    End Using
                End Using
            End If

            ' Refreshes the main window title with the stamp message whether or not stamping
            ' succeeded.
            frmPrincipal.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
            Cursor.Current = Cursors.Default

            Return Exito
        End If

    End Function
#End Region
End Class
