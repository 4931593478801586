' Fills this payment-complement form from a bank SPEI transfer receipt XML and supports it with an
' invoice lookup by UUID, a close button and time clean-up on the date field. A chosen file is
' first checked by fnEsXMLTipoSPEI and only then read by LeerXMLSPEI, which writes the operation
' key, seal, certificate, amount and date-time into the text boxes and builds the payment chain
' text from them. txtFecha_Leave depends on the "date time" layout that LeerXMLSPEI writes, with
' the time starting at position 11.
Imports System.Data.SqlClient
Imports ClassCFDiV33
Imports System.Xml

Partial Public Class frmComplementoPagos33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Returns the idFactura of the invoice row whose UUID matches, or 0 when no row matches or the
    ''' query fails, because ExecuteScalar's Nothing converts to 0 and any exception is swallowed.
    ''' </summary>
    Private Function DameidFactura(ByVal UUID As String) As Integer
        Dim idFactura As Integer = 0
        Dim dbcon As New SqlConnection(StringConection)
        Try
            dbcon.Open()
            Using comando As SqlCommand = dbcon.CreateCommand
                Dim numero As String = ""
                comando.Connection = dbcon
                Try
                    comando.CommandText = "Select idFactura from Facturas Where UUID =  @UUID"
                    comando.Parameters.AddWithValue("@UUID", UUID)
                    idFactura = comando.ExecuteScalar
                Catch ex As Exception
                Finally
                    ' The connection is closed inside the command block and disposed again in the
                    ' outer Finally, so it is released whether or not the query throws.
                    If (dbcon.State = ConnectionState.Open) Then
                        dbcon.Close()
                    End If
                End Try
            End Using
        Finally
            If (dbcon IsNot Nothing) Then
                dbcon.Dispose()
            End If
        End Try
        Return idFactura
    End Function

    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        ' Confirmation is asked only when the payments grid is empty; with at least one row the
        ' form closes at once.
        If dgPagos.RowCount = 0 Then
            If MessageBox.Show("No se ha agregado ningún pago.¿Quiere salir de esta pantalla? ", "Cerrar pagos",
                          MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            Else
                Exit Sub
            End If
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Only the first element node is examined, which is the document root, so the file counts as
    ''' SPEI only when its root is SPEI_Tercero. A read error is shown to the user and treated as
    ''' not SPEI.
    ''' </summary>
    Private Function fnEsXMLTipoSPEI(ByVal vArchivo As String) As Boolean
        Dim _salida As Boolean
        Dim version As String = ""

        Dim reader As XmlTextReader = New XmlTextReader(vArchivo)
        reader.XmlResolver = Nothing
        Try
            While reader.Read
                Select Case reader.NodeType

                    Case XmlNodeType.Element
                        If (reader.Name = "SPEI_Tercero") Then
                            _salida = True
                            Exit While
                        Else
                            _salida = False
                            Exit While
                        End If


                End Select
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK)
            _salida = False
        End Try

        Return _salida
    End Function


    Private Sub LeerXMLSPEI(ByVal vArchivo As String)
        Dim fechaPago As String = ""
        Dim horaPago As String = ""
        Dim bancoReceptor As String = ""

        Dim reader As XmlTextReader = New XmlTextReader(vArchivo)
        reader.XmlResolver = Nothing

        ' Attributes are matched by name, so their order in the XML does not matter and missing
        ' ones leave the related boxes unchanged.
        While reader.Read
            Select Case reader.NodeType
                'Nodos Padres o hijos, dependiendo como sea el XML (Complemento de Pagos, Facturas, Retenciones, etc)
                Case XmlNodeType.Element
                    If (reader.Name = "SPEI_Tercero") Then
                        If reader.HasAttributes Then
                            While reader.MoveToNextAttribute
                                If reader.Name = "FechaOperacion" Then
                                    ' CDate parses with the current culture, and the result is
                                    ' rewritten as dd/MM/yyyy so txtFecha always gets the fixed
                                    ' layout that txtFecha_Leave slices by position.
                                    Dim fechapovisional As Date = CDate(reader.Value)
                                    fechaPago = fechapovisional.ToString("dd/MM/yyyy")
                                End If
                                If reader.Name = "Hora" Then
                                    horaPago = reader.Value
                                End If
                                If reader.Name = "ClaveSPEI" Then
                                    txtNumOperacion.Text = reader.Value
                                End If
                                If reader.Name = "sello" Then
                                    txtSelloPago.Text = reader.Value
                                End If
                                If reader.Name = "numeroCertificado" Then
                                    txtCertPago.Text = reader.Value
                                End If
                            End While
                            ' Date and time are joined with one space, which puts the time at
                            ' index 11 of the text.
                            txtFecha.Text = fechaPago & " " & horaPago
                        End If
                    End If
                    If (reader.Name = "Beneficiario") Then
                        If reader.HasAttributes Then
                            While reader.MoveToNextAttribute
                                If reader.Name = "MontoPago" Then

                                    txtMonto.Text = reader.Value

                                End If
                                If (reader.Name = "BancoReceptor") Then
                                    ' The receiving bank is kept only in a local variable because
                                    ' its sole use is the payment chain built after the loop.
                                    bancoReceptor = reader.Value

                                End If

                            End While
                        End If
                    End If

            End Select
        End While
        reader.Close()
        ' The chain joins the operation key, receiving bank and amount with the literal separator
        ' strings. The amount is converted to Double and formatted to two decimals, so "1500"
        ' becomes "1500.00".
        txtCadPago.Text = "&#124;&#124;" & txtNumOperacion.Text.Trim & "&#124;" & bancoReceptor.Trim & "&#124;" & Format(CType(txtMonto.Text, Double), "0.00") & "&#124;&#124;"


    End Sub

    Private Sub btnLeerXML_Click(sender As Object, e As EventArgs) Handles btnLeerXML.Click

        With OpenFileDialog1
            .Filter = "Archivos XML (*.xml)|*.xml"
            .FilterIndex = 2
            .FileName = ""

        End With


        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The payment form and chain type codes are preset as soon as a file is chosen, before
            ' its type is checked.
            cbFormaPago.SelectedValue = "03"
            cbTipoCadenaPago.SelectedValue = "01"
            Dim strNombreArchivo As String = OpenFileDialog1.FileName
            If fnEsXMLTipoSPEI(strNombreArchivo) Then
                LeerXMLSPEI(strNombreArchivo)
            Else
                MessageBox.Show("El XML seleccionado no es te tipo SPEI.")
            End If
        End If
    End Sub


    Private Sub txtFecha_Leave(sender As Object, e As EventArgs) Handles txtFecha.Leave
        Dim resultadostr As String
        Dim resultadofecha As DateTime
        DateTime.TryParse(txtFecha.Text, resultadofecha)
        Dim sSecuencial() As String
        ' With no date typed the time is not filled in, so adding the payment still asks for it.
        If txtFecha.Text.Substring(0, 10).Replace("/", "").Trim = "" Then Exit Sub

        ' Everything after the date and its separating space is treated as the time.
        Dim hora As String = txtFecha.Text.Substring(11, txtFecha.Text.Length - 11)
        ' The three parts read below are expected in h:m:s form, as LeerXMLSPEI writes them.
        sSecuencial = hora.Split(CType(":", Char))

        ' A one-digit part gets a leading zero, so "9:5:3" becomes "09:05:03". An empty part
        ' becomes 00, except an empty hour, which becomes 12.
        If sSecuencial(2).Trim.Length < 2 Then
            sSecuencial(2) = sSecuencial(2).Trim.PadLeft(2, "0"c)

        End If
        If sSecuencial(1).Trim.Length < 2 Then
            sSecuencial(1) = sSecuencial(1).Trim.PadLeft(2, "0"c)

        End If
        If sSecuencial(0).Trim.Length < 2 Then
            sSecuencial(0) = If(sSecuencial(0).Trim = "", "12", sSecuencial(0).Trim.PadLeft(2, "0"c))

        End If
        resultadostr = sSecuencial(0) & ":" & sSecuencial(1) & ":" & sSecuencial(2)

        ' The original time text is cut from index 11 and the normalized one inserted, so the date
        ' part stays as typed.
        txtFecha.Text = txtFecha.Text.Remove(11, txtFecha.Text.Length - 11).Insert(11, resultadostr)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
