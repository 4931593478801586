' Lets the user reorder rows of the dgDetalle grid by dragging, opens helper dialogs for the
' current invoice, and stamps the invoice XML through a web service. MouseMove starts a drag only
' when rowIndexFromMouseDown is not -1, dragBoxFromMouseDown is not empty and the pointer has left
' that box. DragDrop then removes the row at rowIndexFromMouseDown and reinserts it at the row
' under the pointer. Stamping checks connectivity and available stamps, sends the XML file at
' txtRutaXML, saves the stamped XML back to that path, deducts a stamp, and records the result in
' one database transaction.
Imports ClassDatos

Partial Public Class frmFacturaNotaria33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Holds the id that fnDameidPAC returns for the stamping provider's RFC after each stamping
    ''' attempt, including failed ones.
    ''' </summary>
    Friend WithEvents txtidPAC As Telerik.WinControls.UI.RadTextBox

    ''' <summary>
    ''' Set True at the start of TimbradoRALNEZO, and nothing in this file resets it.
    ''' </summary>
    Dim Buscando As Boolean
    '************************************
    'Copiado de w3schools
    '*************************************
    Dim dragBoxFromMouseDown As Rectangle
    ''' <summary>
    ''' Index of the row being dragged, where -1 means no drag. MouseMove and DragDrop both read it.
    ''' </summary>
    Dim rowIndexFromMouseDown As Integer
    ''' <summary>
    ''' Set by DragDrop from HitTest, and -1 when the drop point is not over a row, in which case
    ''' nothing moves.
    ''' </summary>
    Dim rowIndexOfItemUnderMouseToDrop As Integer
    '************************************

    Private Sub Grid_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragDrop
        'The mouse locations are relative to the screen, so they must be 
        'converted to client coordinates. 
        Dim clientPoint As Point = dgDetalle.PointToClient(New Point(e.X, e.Y))


        ' Get the row index of the item the mouse is below. 
        rowIndexOfItemUnderMouseToDrop = dgDetalle.HitTest(clientPoint.X, clientPoint.Y).RowIndex

        ' If the drag operation was a move then remove and insert the row. 
        If rowIndexOfItemUnderMouseToDrop <> -1 Then
            ' DragOver always sets Move, so any drop over a row reaches this branch.
            If e.Effect = DragDropEffects.Move Then
                ' Gets back the row object that MouseMove passed to DoDragDrop.
                Dim rowToMove As DataGridViewRow = TryCast(e.Data.GetData(GetType(DataGridViewRow)), DataGridViewRow)
                ' Removal shifts later rows up before the insert. Example: dragging row 1 onto row
                ' 3 leaves old row 3 at index 2, so inserting at 3 places the moved row just after
                ' it.
                dgDetalle.Rows.RemoveAt(rowIndexFromMouseDown)
                dgDetalle.Rows.Insert(rowIndexOfItemUnderMouseToDrop, rowToMove)
            End If
        End If

    End Sub


    ''' <summary>
    ''' Accepting every drag as Move is what lets DragDrop see DragDropEffects.Move.
    ''' </summary>
    Private Sub Grid_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragOver
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub Grid_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgDetalle.MouseMove
        ' Only left-button movement can start a drag.
        If e.Button = MouseButtons.Left Then

            ' If the mouse moves outside the rectangle, start the drag. 
            If rowIndexFromMouseDown <> -1 Then
                Try
                    ' Requiring the pointer to leave the box keeps ordinary clicks from becoming
                    ' drags. Any exception is swallowed after its Data is cleared.
                    If dragBoxFromMouseDown <> Rectangle.Empty AndAlso Not dragBoxFromMouseDown.Contains(e.X, e.Y) Then
                        ' Proceed with the drag and drop, passing in the row.
                        Dim dropEffect As DragDropEffects = sender.DoDragDrop(dgDetalle.Rows(rowIndexFromMouseDown), DragDropEffects.Move)
                    End If
                Catch ex As Exception : ex.Data.Clear()
                End Try
            End If
        End If
    End Sub
    '#####################################################################################################
    Private Sub dgDetalle_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellClick

        ' Only the clPredial column reacts to clicks.
        Select Case dgDetalle.Columns(e.ColumnIndex).Name
            Case "clPredial"
                ' Header clicks have RowIndex -1 and are ignored.
                If e.RowIndex >= 0 Then
                    Dim r As Integer = e.RowIndex

                    ' Makes the whole grid editable, not just the clicked cell.
                    Me.dgDetalle.ReadOnly = False

                End If
        End Select
    End Sub
    Private Sub btnCalculadora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculadora.Click
        ' Starts the external program described by MyApp.
        Process.Start(MyApp)
    End Sub
    Dim MyApp As ProcessStartInfo
    Private Sub btnProvision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProvision.Click
        Dim frm As New frmFacturaNotariaProvision33()
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub
    Private Sub btnCFDiRelacionados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCFDiRelacionados.Click
        ' Passes the current invoice id and the trimmed relation type, so the dialog works on this
        ' invoice.
        Dim frm As New frmCFDiRelacionadosNotaria33(Me.txtidFacturaNotaria.Text, Me.txtTipoRelacion.Text.Trim)
        frm.StartPosition = FormStartPosition.CenterScreen

        frm.ShowDialog()

    End Sub
    Private Sub btnComplementos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplementos.Click
        ' Passes the invoice id with TipoComprobante33 so the dialog works on the current voucher.
        Dim frm As New frmComplementos33(Me.txtidFacturaNotaria.Text, TipoComprobante33)
        frm.StartPosition = FormStartPosition.CenterScreen

        frm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Returns True only when the service returns a non-empty UUID, the stamped XML is saved and
    ''' the database transaction commits.
    ''' </summary>
    Private Function TimbradoRALNEZO() As Boolean
        ' Nothing assigned to a Boolean gives False.
        TimbradoRALNEZO = Nothing
        Cursor.Current = Cursors.WaitCursor

        Dim xmMensajeExceptionSW As String = ""

        Dim bTimbrado As Boolean
        Dim xMensaje As String
        Dim idEmpresaTimbre As Integer
        Dim xError As String = ""
        bTimbrado = False
        Buscando = True

        ' Each early exit restores the default cursor before returning False.
        If Not IsConnectionAvailable() Then
            datos.ShowErrorMessage("No hay conexion a internet, reintente cuando se solucione el problema.", DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Return False
        End If


        '## control de número de timbres disponibles
        idEmpresaTimbre = fnTimbreDisponible()
        ' A result of 0 means no stamps are left. Any other value is stored later on the
        ' MovimientosTimbres row.
        If idEmpresaTimbre = 0 Then
            datos.ShowErrorMessage("Se agotaron los timbres. " & DatosEmpresa.MensajeProveedor, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Return False
        End If

        ' cfdiBase keeps the file path, and that file is overwritten with the stamped XML on
        ' success.
        cfdiBase = Me.txtRutaXML.Text
        Dim xSelloSat As String = ""
        Dim xSerieCertificadoSAT As String = ""
        Dim xFechaTimbrado As String = ""
        Dim xUUID As String = ""
        Dim xXmlTimbrado As String = ""
        Dim xRFC_PAC_Timbrado As String = ""

        Dim xmlDocumento As New System.Xml.XmlDocument
        ' Load is outside any Try, so a missing or malformed file raises to the caller with the
        ' wait cursor still set.
        xmlDocumento.Load(cfdiBase)

        ''###### Interfaz para invocar al WS de timbrado
        Dim wsTimbradoRALNEZO As New com.talbezo.timbradodcs.FacturacionRALNEZO

        Dim resultadoTimbrado As String()
        Try
            ' Sends the full XML text with the company RFC. A failure of the call itself is shown
            ' with the exception message.
            resultadoTimbrado = wsTimbradoRALNEZO.TimbrarCFDI(xmlDocumento.OuterXml, DatosEmpresa.RFC, "YOUR_PASSWORD", "WebUser", 1, "1")
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Cursor.Current = Cursors.Default
            Return False
        End Try

        Try
            ' Result layout: 0 stamped XML, 1 UUID, 2 stamp date, 3 SAT seal, 4 SAT certificate
            ' number, 5 provider RFC. A shorter array jumps to the Catch.
            xSelloSat = resultadoTimbrado(3)
            xSerieCertificadoSAT = resultadoTimbrado(4)
            xFechaTimbrado = resultadoTimbrado(2)
            xUUID = resultadoTimbrado(1)
            xXmlTimbrado = resultadoTimbrado(0)
            xRFC_PAC_Timbrado = resultadoTimbrado(5)

            Me.txtUUID.Text = xUUID
            ' An empty UUID leaves the file untouched and bTimbrado False, and no message is
            ' shown.
            If xUUID <> "" Then
                xmlDocumento.LoadXml(xXmlTimbrado)
                xmlDocumento.Save(cfdiBase)

                bTimbrado = True
            End If
        Catch ex As Exception
            bTimbrado = False
            ' On failure, element 0 is shown as the error text.
            xMensaje = resultadoTimbrado(0)
            datos.ShowErrorMessage(xMensaje, DatosEmpresa.Nombre)
        End Try
        '####### Empezamos la transacción

        If bTimbrado = True Then
            '##### Descontar Timbres
            Call DescuentaTimbre(CInt(DatosEmpresa.idSYBERIA))

            ' The stamp deduction above runs outside this transaction, so a rollback here does not
            ' undo it.
            Dim cnConexion As New SqlClient.SqlConnection(StringConection)
            Using (cnConexion)
                cnConexion.Open()
                Using comando = cnConexion.CreateCommand()
                    Dim oTrans As SqlClient.SqlTransaction

                    ' Both statements share one transaction, so the invoice update and the stamp
                    ' movement commit or roll back together.
                    oTrans = cnConexion.BeginTransaction()
                    With comando
                        Try
                            .Connection = cnConexion
                            .Transaction = oTrans
                            .CommandType = CommandType.Text
                            '### Actualizar los datos del Timbrado en la tabla de Facturas
                            .CommandText = "Update Facturas Set UUID = @UUIDFactura,SelloSat = @SelloSat" & _
                            ",noCertificadoSAT = @noCertificadoSAT,FechaTimbrado = @FechaTimbrado,RFC_PAC = @RFC_PAC" & _
                            " Where idFactura = @idFacturaUpd"
                            .Parameters.AddWithValue("@UUIDFactura", xUUID)
                            .Parameters.AddWithValue("@SelloSat", xSelloSat)
                            .Parameters.AddWithValue("@noCertificadoSAT", xSerieCertificadoSAT)
                            .Parameters.AddWithValue("@FechaTimbrado", xFechaTimbrado)
                            .Parameters.AddWithValue("@RFC_PAC", xRFC_PAC_Timbrado)
                            .Parameters.AddWithValue("@idFacturaUpd", Me.txtidFacturaNotaria.Text)

                            .ExecuteNonQuery()
                            ' Clears the parameters so the INSERT does not carry the UPDATE's
                            ' parameter names.
                            .Parameters.Clear()

                            .CommandText = "INSERT INTO MovimientosTimbres (idEmpresaTimbre,idFactura,UUID ,Estatus) VALUES ( @idEmpresaTimbre,@idFactura,@UUID,@Estatus)"

                            .Parameters.AddWithValue("@idEmpresaTimbre", idEmpresaTimbre)
                            .Parameters.AddWithValue("@idFactura", Me.txtidFacturaNotaria.Text)
                            .Parameters.AddWithValue("@UUID", xUUID)
                            .Parameters.AddWithValue("@Estatus", "A")
                            .ExecuteNonQuery()
                            oTrans.Commit()
                        Catch ex As Exception
                            oTrans.Rollback()
                            bTimbrado = False
                            ' Shows the UUID because the stamped XML is already saved to disk even
                            ' though the database changes were rolled back.
                            datos.ShowErrorMessage(ex.Message & " UUID: " & xUUID, DatosEmpresa.Nombre)
                            ' Jumps to the end of the command's Using block, skipping the rest of
                            ' the With.
                            GoTo Continuar
                        Finally
                            If cnConexion.State = ConnectionState.Open Then
                                cnConexion.Close()
                            End If
                        End Try
                    End With
Continuar:
                End Using
            End Using
        End If


        ' btnTimbrar is disabled only after a successful stamp, so a failed one can be retried.
        Me.txtidPAC.Text = fnDameidPAC(xRFC_PAC_Timbrado)
        If bTimbrado Then
            Me.btnTimbrar.Enabled = False
            Me.btnCobros.Enabled = True
        End If
        ' Focus moves to the print button whether stamping succeeded or not.
        Me.btnImprimir.Focus()
        ' Refreshes the main form caption from MensajeTimbresPrincipal after every attempt.
        frmPrincipal.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)

        Cursor.Current = Cursors.Default
        Return bTimbrado
    End Function
End Class
