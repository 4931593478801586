' Edits the list of related CFDI for one invoice in a rounded, bordered dialog. On load it fills
' the relation-type combo, preselects the given type, and fills dgDetalle from the
' FacturasCFDiRelacionados table when an invoice id was given, or from the DatosCFDiRelacionados
' array on frmFacturaNotaria33 when it was empty. Rows come in by picking an invoice from
' dgFacturas, which reruns a search as the folio box changes, or by taking the UUID from an XML
' file. Saving rewrites the table rows for a stored invoice, then rebuilds the shared array and
' passes the relation type back to frmFacturaNotaria33.txtTipoRelacion before closing.
Imports ClassDatos

Public Class frmCFDiRelacionadosNotaria33
    ''' <summary>
    ''' Invoice id from the constructor; an empty string means the details are kept only in the
    ''' shared array, otherwise they are also read from and written to the database.
    ''' </summary>
    Private vidFact As String
    ''' <summary>
    ''' Relation type id that the load handler selects in the combo.
    ''' </summary>
    Private vidTipoRel As String

    Public Sub New(ByVal idfact As String, ByVal idTipoRel As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)

        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        InitializeComponent()
        vidFact = idfact
        vidTipoRel = idTipoRel
    End Sub
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub frmCFDiRelacionados33_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo is filled before SelectedValue is set, so the value can be matched against its
        ' items.
        FillTipoRelacion(Me.cbTipoRelacion)

        cbTipoRelacion.SelectedValue = vidTipoRel
        CargarDetalles()

    End Sub

    Private Sub dgDetalle_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If Me.dgDetalle.Columns(e.ColumnIndex).Name = "clEliminar" Then
            Me.dgDetalle.Rows.RemoveAt(e.RowIndex)
        End If
    End Sub
    Private Sub CargarDetalles()
        If vidFact = "" Then
            ' With no invoice id, the grid is seeded from the array that an earlier save from this
            ' dialog filled, one row per element from LBound to UBound.
            If frmFacturaNotaria33.DatosCFDiRelacionados.Length > -1 Then
                For i As Integer = LBound(frmFacturaNotaria33.DatosCFDiRelacionados) To UBound(frmFacturaNotaria33.DatosCFDiRelacionados)
                    dgDetalle.Rows.Add(frmFacturaNotaria33.DatosCFDiRelacionados(i).idFacturaRelacionada, frmFacturaNotaria33.DatosCFDiRelacionados(i).Folio, frmFacturaNotaria33.DatosCFDiRelacionados(i).UUID)
                Next
            End If
        Else
            Using cnn As New Data.SqlClient.SqlConnection(StringConection)
                ' Any error while reading is shown and saving is turned off, so the rows added
                ' before it cannot replace the stored ones.
                Try
                    Using cmd As New SqlClient.SqlCommand
                        With cmd
                            .CommandType = CommandType.Text
                            ' Only the invoice id is passed, as a parameter; each row's three
                            ' values are added by position, so the grid's column order must match
                            ' this select list.
                            .CommandText = "SELECT idFacturaRelacionada ,Folio ,UUID  FROM FacturasCFDiRelacionados Where idFactura = @idFact  "
                            .Parameters.AddWithValue("@idFact", vidFact)
                            .Connection = cnn

                            If .Connection.State = ConnectionState.Closed Then
                                .Connection.Open()
                            End If

                            Using dr As SqlClient.SqlDataReader = .ExecuteReader
                                Dim i As Integer = -1

                                While dr.Read
                                    Me.dgDetalle.Rows.Add(dr.Item("idFacturaRelacionada"), dr.Item("Folio"), dr.Item("UUID"))
                                End While
                            End Using
                        End With
                    End Using

                Catch ex As Exception
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    btnGuardar.Enabled = False
                Finally
                    ' Runs whether the read succeeded or not.
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try
            End Using
        End If
    End Sub


    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim Consulta As String
        ' A combo value of "0" counts as no relation type chosen; both checks return before
        ' anything is written.
        If cbTipoRelacion.SelectedValue = "0" Then
            datos.ShowErrorMessage("Debe seleccionar el tipo de relación.", DatosEmpresa.Nombre)
            Return
        End If

        If dgDetalle.RowCount = 0 Then
            datos.ShowErrorMessage("Debe seleccionar al menos un CFDi relacionado.", DatosEmpresa.Nombre)
            Return
        End If
        If vidFact <> "" Then
            Consulta = ""
            ' For a stored invoice all existing related rows are deleted and one INSERT is issued
            ' per grid row, so the table ends up mirroring the grid. Single quotes in cell values
            ' are doubled to keep the text literals intact, e.g. a folio A'1 is sent as 'A''1'.
            Consulta = "DELETE FROM FacturasCFDiRelacionados WHERE idFactura = " & vidFact
            EjecutarQuerySinResultados(Consulta)
            For i As Integer = 0 To dgDetalle.Rows.Count - 1
                Consulta = "INSERT INTO FacturasCFDiRelacionados (idFactura, idFacturaRelacionada " & _
                           " ,Folio  ,UUID )  VALUES (" & vidFact & ",'" & _
                           Convert.ToString(dgDetalle.Rows(i).Cells("clidFacturaRelacionada").Value).Replace("'", "''") & "','" & _
                           Convert.ToString(dgDetalle.Rows(i).Cells("clFolio").Value).Replace("'", "''") & "','" & _
                           Convert.ToString(dgDetalle.Rows(i).Cells("clUUID").Value).Replace("'", "''") & "');"
                EjecutarQuerySinResultados(Consulta)
            Next
        End If
        Dim newDatos As TDatosCFDiRelacionados
        ' Sized to exactly one slot per row, e.g. 3 rows give indices 0 to 2; the empty-grid check
        ' above ensures at least index 0 exists.
        ReDim frmFacturaNotaria33.DatosCFDiRelacionados(dgDetalle.Rows.Count - 1)

        For i As Integer = 0 To dgDetalle.Rows.Count - 1

            newDatos = New TDatosCFDiRelacionados

            newDatos.idFacturaRelacionada = CType(dgDetalle.Rows(i).Cells("clidFacturaRelacionada").Value, String)
            newDatos.Folio = CType(dgDetalle.Rows(i).Cells("clFolio").Value, String)
            newDatos.UUID = CType(dgDetalle.Rows(i).Cells("clUUID").Value, String)
            frmFacturaNotaria33.DatosCFDiRelacionados(i) = newDatos

        Next
        ' Hands the chosen relation type back to the invoice form, which keeps it together with
        ' the array.
        frmFacturaNotaria33.txtTipoRelacion.Text = cbTipoRelacion.SelectedValue
        Me.Close()
    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' Only the UUID is required. After an XML load only txtUUID is filled, so such a row can
        ' carry an empty id and folio.
        If txtUUID.Text = "" Then
            datos.ShowErrorMessage("Debe seleccionar un comprobante", DatosEmpresa.Nombre)
            txtFolio.Select()
            Return
        End If
        'Agregando 


        Me.dgDetalle.Rows.Add(txtidFacturaRelacionada.Text, txtFolio.Text, txtUUID.Text)
        ' Clearing the folio also raises its TextChanged, which hides the search grid.
        txtFolio.Text = ""
        txtUUID.Text = ""
        txtidFacturaRelacionada.Text = ""
        dgFacturas.Visible = False
        txtFolio.Select()

    End Sub
    Private Sub txtFolio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFolio.Enter
        dgFacturas.Visible = False
        ' Re-entering a non-empty folio box reruns the search and shows the results again.
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            BuscarFacturas()
        Else
            dgFacturas.Visible = False
        End If
    End Sub
    Private Sub BuscarFacturas()
        Using cnn As New Data.SqlClient.SqlConnection(StringConection)
            Try
                Dim sql As New System.Text.StringBuilder
                ' Lists the company's invoices that have a non-empty UUID, oldest first. The
                ' hidden, formatted and aligned columns below are looked up by these select-list
                ' names, so renaming one here breaks that lookup.
                sql.Append("SELECT idFactura,Folio, Fecha, Total, UUID ")
                sql.Append("FROM Facturas ")
                sql.Append("Where isnull(UUID,'') <> '' and idEmpresa =")
                sql.Append(DatosEmpresa.idEmpresa)

                ' Text is trimmed here, so a folio box holding only spaces gives the unfiltered
                ' list. Otherwise the text is matched as a substring of either Folio or UUID, e.g.
                ' typing 12 finds folio A120 as well as any UUID containing 12.
                If txtFolio.Text.Trim.Length > 0 Then
                    sql.Append(" and (Folio like '%")
                    sql.Append(txtFolio.Text.Trim.Replace("'", "''")).Append("%' ")
                    sql.Append(" Or  UUID like '%")
                    sql.Append(txtFolio.Text.Trim.Replace("'", "''")).Append("%') ")
                End If

                sql.Append(" ORDER BY Fecha")


                dgFacturas.DataSource = datos.LoadDataSet(sql.ToString, cnn)
                dgFacturas.Columns("idFactura").Visible = False
                ' Shows Total with thousands separators and two decimals, e.g. 1234.5 as 1,234.50.
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "###,###,##0.00"
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.ClearSelection()
                sql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using

    End Sub

    Private Sub txtUUID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUUID.Enter
        dgFacturas.Visible = False
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        Dim RowIndex As Integer = e.RowIndex
        If RowIndex >= 0 Then
            ' Folio is assigned last because its TextChanged reruns the search and rebinds this
            ' grid; id and UUID are read first so they come from the clicked row. A header click
            ' (negative index) copies nothing but still moves focus to Add.
            txtidFacturaRelacionada.Text = sender.Rows(RowIndex).Cells("idFactura").Value
            txtUUID.Text = sender.Rows(RowIndex).Cells("UUID").Value
            txtFolio.Text = sender.Rows(RowIndex).Cells("Folio").Value
        End If
        btnAgregar.Focus()
    End Sub

    Private Sub dgFacturas_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.Enter
        If dgFacturas.RowCount > 0 Then
            Me.dgFacturas.Rows(0).Selected = True
            ' The current cell is set at column index 1 because column 0 is the hidden idFactura
            ' column.
            Me.dgFacturas.CurrentCell = dgFacturas.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgFacturas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter handled keeps the grid from moving to the next row, so the row chosen
            ' stays selected when KeyUp moves focus to Add.
            e.Handled = True
        End If
    End Sub

    Private Sub dgFacturas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnAgregar.Focus()
        End If

    End Sub
    'Leaves
    Private Sub dgFacturas_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.Leave
        ' Leaving the grid, including through Enter or a click on Add, copies the selected row
        ' into the three boxes the same way the click handler does, then hides the grid.
        If dgFacturas.RowCount > 0 Then
            If dgFacturas.SelectedCells.Count > 0 Then
                Dim RowIndex As Integer = dgFacturas.SelectedCells(1).RowIndex
                If RowIndex >= 0 Then
                    txtidFacturaRelacionada.Text = sender.Rows(RowIndex).Cells("idFactura").Value
                    txtUUID.Text = sender.Rows(RowIndex).Cells("UUID").Value
                    txtFolio.Text = sender.Rows(RowIndex).Cells("Folio").Value
                End If
            End If
        End If
        dgFacturas.Visible = False
    End Sub

    Private Sub txtFolio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFolio.TextChanged
        ' Each change of the folio text runs a fresh query; an empty box hides the results
        ' instead.
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            BuscarFacturas()
        Else
            dgFacturas.Visible = False
        End If

    End Sub

    Private Sub txtFolio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolio.KeyPress
        ' Enter in the folio box moves focus into the results, where dgFacturas_Enter selects the
        ' first row.
        If e.KeyChar = Convert.ToChar(ConsoleKey.Enter) Then
            dgFacturas.Focus()
        End If
    End Sub

    Private Sub btnCargarXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCargarXML.Click
        With OpenFileDialog1
            .Filter = "Archivos XML (*.xml)|*.xml"
            .FilterIndex = 2
            .FileName = ""
        End With
        If Me.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim RutaXML As String
            RutaXML = OpenFileDialog1.FileName
            ' The chosen path goes to LeeXML, which only ever fills the UUID box.
            LeeXML(RutaXML)
        End If
    End Sub

    ''' <summary>
    ''' Streams the file node by node, taking the RFC attribute of cfdi:Emisor and the UUID
    ''' attribute of tfd:TimbreFiscalDigital. Element names must match exactly with these prefixes,
    ''' while attribute names are compared without regard to case; if an element occurs twice the
    ''' later value wins.
    ''' </summary>
    Private Sub LeeXML(ByVal RutaXML As String)
        Dim Nombre As String
        Dim Valor As String
        Dim UUID As String = ""
        Dim RFCI As String = ""
        'En la variable "Archivo", escribir la ruta del XML a leer.
        Dim Archivo As New Xml.XmlTextReader(RutaXML)
        Try
        ' The DOCTYPE, if any, is skipped rather than processed.
        Archivo.DtdProcessing = Xml.DtdProcessing.Ignore
        While Archivo.Read()
            Select Case Archivo.NodeType
                Case Xml.XmlNodeType.Element
                    If (Archivo.Name = "cfdi:Emisor") Then
                        If (Archivo.HasAttributes) Then
                            While (Archivo.MoveToNextAttribute())
                                Nombre = Archivo.Name.ToUpper
                                If Nombre = "RFC" Then
                                    RFCI = Archivo.Value
                                End If
                            End While
                        End If
                    End If
                    If Archivo.Name = "tfd:TimbreFiscalDigital" Then
                        If (Archivo.HasAttributes) Then
                            While (Archivo.MoveToNextAttribute())
                                Nombre = Archivo.Name
                                Valor = Archivo.Value
                                If Nombre.ToUpper = "UUID" Then
                                    UUID = Valor
                                End If
                            End While
                        End If
                    End If
            End Select
        End While
        'RFC Correcto. 
        If UUID <> "" And RFCI = DatosEmpresa.RFC Then
            ' Set only when a UUID was found and the emitter RFC equals the company RFC exactly;
            ' otherwise the box is left as it was, with no message.
            txtUUID.Text = UUID
        End If
        Finally
            ' Closing in Finally releases the file even when reading throws; the exception itself
            ' still passes to the caller.
            Archivo.Close()
        End Try
    End Sub
End Class
