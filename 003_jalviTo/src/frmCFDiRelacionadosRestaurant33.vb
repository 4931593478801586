' Edits the set of related CFDI entries (related invoice id, folio, UUID) and the relation type
' for one restaurant invoice. The constructor stores the invoice id and relation type, and Load
' fills the relation combo and the detail grid. Rows come either from the shared
' DatosCFDiRelacionados array on frmFacturaRestaurant33 or from table FacturasCFDiRelacionados.
' Rows are added by searching stamped invoices in the dgFacturas drop-down grid or by reading a
' UUID from an XML file. Saving rewrites the table rows when an invoice id exists, then rebuilds
' the shared array and sets the parent's relation-type text before closing.
Imports ClassDatos.datos

Public Class frmCFDiRelacionadosRestaurant33
    ''' <summary>
    ''' An empty string selects the in-memory path: details load from the parent form's array and
    ''' saving writes no database rows.
    ''' </summary>
    Dim vidFact As String
    Dim vidTipoRel As String

    ''' <summary>
    ''' The rounded Telerik shape and border are applied before InitializeComponent. Both ids are
    ''' only stored here and are read later by Load and Save.
    ''' </summary>
    Public Sub New(idfact As String, idTipoRel As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        vidFact = idfact
        vidTipoRel = idTipoRel
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub frmCFDiRelacionados33_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        FillTipoRelacion(cbTipoRelacion)
        ' Must follow FillTipoRelacion, because SelectedValue can only match an item that is
        ' already in the combo.
        cbTipoRelacion.SelectedValue = vidTipoRel
        CargarDetalles()
    End Sub

    Private Sub dgDetalle_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        ' Only the delete column removes a row, and only from the grid. The database changes when
        ' Guardar rewrites the whole list.
        If dgDetalle.Columns(e.ColumnIndex).Name = "clEliminar" Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
        End If
    End Sub

    Private Sub CargarDetalles()
        ' Picks the source of the detail rows: the parent's array for an unsaved invoice,
        ' otherwise the rows stored under vidFact.
        If vidFact = "" Then
            If jalviTo.frmFacturaRestaurant33.DatosCFDiRelacionados.Length > -1 Then
                ' For a zero-length array LBound is 0 and UBound is -1, so the loop adds nothing.
                For i = LBound(jalviTo.frmFacturaRestaurant33.DatosCFDiRelacionados) To UBound(jalviTo.frmFacturaRestaurant33.DatosCFDiRelacionados)
                    ' Values are added in grid column order: related id, folio, UUID.
                    dgDetalle.Rows.Add(jalviTo.frmFacturaRestaurant33.DatosCFDiRelacionados(i).idFacturaRelacionada, jalviTo.frmFacturaRestaurant33.DatosCFDiRelacionados(i).Folio, jalviTo.frmFacturaRestaurant33.DatosCFDiRelacionados(i).UUID)
                Next
            End If
        Else
            Using cn As New SqlClient.SqlConnection(StringConection)
                Try
                    Using cmd As New SqlClient.SqlCommand
                        With cmd
                            .CommandType = CommandType.Text
                            .CommandText = "SELECT idFacturaRelacionada ,Folio ,UUID  " & _
                                            "FROM FacturasCFDiRelacionados Where idFactura = @idFact  "

                            ' Unlike the save path, the id is passed as a parameter here.
                            .Parameters.AddWithValue("@idFact", vidFact)
                            .Connection = cn

                            If .Connection.State = ConnectionState.Closed Then
                                .Connection.Open()
                            End If

                            Using dr As SqlClient.SqlDataReader = .ExecuteReader
                                Dim I = -1
                                While dr.Read
                                    ' Reader columns are added in the same order as the grid
                                    ' columns clidFacturaRelacionada, clFolio, clUUID.
                                    dgDetalle.Rows.Add(dr("idFacturaRelacionada"), dr("Folio"), dr("UUID"))
                                End While

                            End Using
                        End With
                    End Using
                Catch ex As Exception
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    ' With Guardar disabled after a load error, a partial list cannot replace the
                    ' stored rows through the delete-and-insert in btnGuardar_Click.
                    btnGuardar.Enabled = False
                Finally
                    If cn.State = ConnectionState.Open Then
                        cn.Close()
                    End If
                End Try

            End Using
        End If

    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        ' "0" is treated as the no-selection entry of the relation-type combo.
        If cbTipoRelacion.SelectedValue = "0" Then
            ShowErrorMessage("Debe seleccionar el tipo de relación.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' At least one row is required, which also keeps the ReDim below at an upper bound of 0 or
        ' more.
        If dgDetalle.RowCount = 0 Then
            ShowErrorMessage("Debe seleccionar al menos un CFDi relacionado.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' Deleting every stored row and inserting one per grid row makes the table match the grid
        ' exactly. Rows removed in the grid disappear from the table.
        If vidFact <> "" Then
            Dim Query As String = ""

            Query = "DELETE FROM FacturasCFDiRelacionados WHERE idFactura = " & vidFact

            EjecutarQuerySinResultados(Query)

            For I = 0 To dgDetalle.Rows.Count - 1
                ' Each text value has its single quotes doubled so it stays inside its SQL string
                ' literal.
                Query = "INSERT INTO FacturasCFDiRelacionados (idFactura, idFacturaRelacionada  ,Folio  ,UUID )  VALUES (" & vidFact &
                    ",'" & Convert.ToString(dgDetalle.Rows(I).Cells("clidFacturaRelacionada").Value).Replace("'", "''") & "','" & Convert.ToString(dgDetalle.Rows(I).Cells("clFolio").Value).Replace("'", "''") & "','" & Convert.ToString(dgDetalle.Rows(I).Cells("clUUID").Value).Replace("'", "''") & "');"

                EjecutarQuerySinResultados(Query)
            Next
        End If

        ' ReDim without Preserve discards the old contents and sizes the array to the row count.
        ' For example, 3 rows give indices 0 to 2. This runs for both saved and unsaved invoices.
        ReDim jalviTo.frmFacturaRestaurant33.DatosCFDiRelacionados(dgDetalle.Rows.Count - 1)
        For I = 0 To dgDetalle.Rows.Count - 1
            Dim RowCFDiRelacionado As New TDatosCFDiRelacionados
            RowCFDiRelacionado.idFacturaRelacionada = dgDetalle.Rows(I).Cells("clidFacturaRelacionada").Value
            RowCFDiRelacionado.Folio = dgDetalle.Rows(I).Cells("clFolio").Value
            RowCFDiRelacionado.UUID = dgDetalle.Rows(I).Cells("clUUID").Value
            jalviTo.frmFacturaRestaurant33.DatosCFDiRelacionados(I) = RowCFDiRelacionado
        Next

        ' Hands the chosen relation code back to the parent form, which holds it together with the
        ' array.
        jalviTo.frmFacturaRestaurant33.txtTipoRelacion.Text = cbTipoRelacion.SelectedValue
        Me.Close()
    End Sub

    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click
        ' Only the UUID is required. An entry read from XML fills just the UUID, so its folio and
        ' id may be blank.
        If txtUUID.Text = "" Then
            ShowErrorMessage("Debe seleccionar un comprobante", DatosEmpresa.Nombre)
            txtFolio.Select()
        Else
            dgDetalle.Rows.Add(txtidFacturaRelacionada.Text, txtFolio.Text, txtUUID.Text)
            ' Clears the inputs and hides the search grid so the next entry starts fresh from the
            ' folio box.
            txtFolio.Text = ""
            txtUUID.Text = ""
            txtidFacturaRelacionada.Text = ""
            dgFacturas.Visible = False
            txtFolio.Select()
        End If
    End Sub

    Private Sub txtFolio_Enter(sender As Object, e As System.EventArgs) Handles txtFolio.Enter
        dgFacturas.Visible = False
        ' Re-entering the folio box with text already in it shows the search results again.
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            BuscarFacturas()
        Else
            dgFacturas.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Lists invoices of the current company that have a non-empty UUID, ordered by date. When the
    ''' folio box has text, a contains filter is added on folio or UUID. For example, typing A1 adds
    ''' and (Folio like '%A1%' Or UUID like '%A1%').
    ''' </summary>
    Private Sub BuscarFacturas()
        Using Cn As New SqlClient.SqlConnection(StringConection)
            Try
                Dim Sql As New Text.StringBuilder
                Sql.Append("SELECT idFactura,Folio, Fecha, Total, UUID ")
                Sql.Append("FROM Facturas ")
                Sql.Append("Where  isnull(UUID,'') <> '' and idEmpresa =")
                Sql.Append(DatosEmpresa.idEmpresa)
                If txtFolio.Text.Trim.Length > 0 Then
                    Sql.Append(" and (Folio like '%")
                    Sql.Append(txtFolio.Text.Trim.Replace("'", "''")).Append("%' ")
                    Sql.Append(" Or  UUID like '%")
                    Sql.Append(txtFolio.Text.Trim.Replace("'", "''")).Append("%') ")
                End If

                Sql.Append(" ORDER BY Fecha")

                dgFacturas.DataSource = LoadDataSet(Sql.ToString(), Cn)
                ' These column names must match the names selected in the query.
                dgFacturas.Columns("idFactura").Visible = False
                ' Shows thousands separators and two decimals, so 1234.5 is displayed as 1,234.50.
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "###,###,##0.00"
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                ' Nothing stays selected until the grid gets focus, where dgFacturas_Enter selects
                ' the first row.
                dgFacturas.ClearSelection()
                Sql = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub txtUUID_Enter(sender As Object, e As System.EventArgs) Handles txtUUID.Enter
        dgFacturas.Visible = False
    End Sub

    Private Sub dgFacturas_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        Dim rowIndex As Integer = e.RowIndex
        If rowIndex >= 0 Then
            ' sender is the dgFacturas grid, reached late-bound. The clicked row fills all three
            ' input boxes.
            txtidFacturaRelacionada.Text = sender.Rows(rowIndex).Cells("idFactura").Value
            txtUUID.Text = sender.Rows(rowIndex).Cells("UUID").Value
            txtFolio.Text = sender.Rows(rowIndex).Cells("Folio").Value
        End If

        btnAgregar.Focus()
    End Sub

    Private Sub dgFacturas_Enter(sender As Object, e As System.EventArgs) Handles dgFacturas.Enter
        If dgFacturas.RowCount > 0 Then
            dgFacturas.Rows(0).Selected = True
            ' Column 1 is used because column 0, idFactura, is hidden, and a hidden cell cannot
            ' become the current cell.
            dgFacturas.CurrentCell = dgFacturas.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgFacturas_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled stops the grid from moving to the next row, so the
            ' highlighted row is the one copied when focus leaves.
            e.Handled = True
        End If
    End Sub

    Private Sub dgFacturas_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Moving focus to Agregar raises dgFacturas_Leave, which copies the selected row into
            ' the boxes.
            btnAgregar.Focus()
        End If
    End Sub

    Private Sub dgFacturas_Leave(sender As Object, e As System.EventArgs) Handles dgFacturas.Leave
        If dgFacturas.RowCount > 0 Then
            If dgFacturas.SelectedCells.Count > 0 Then
                Dim rowIndex As Integer = dgFacturas.SelectedCells(1).RowIndex
                If rowIndex >= 0 Then
                    ' Setting txtFolio.Text raises TextChanged, which shows the grid and searches
                    ' again. The hide at the end of this method therefore has to come last.
                    txtidFacturaRelacionada.Text = sender.Rows(rowIndex).Cells("idFactura").Value
                    txtUUID.Text = sender.Rows(rowIndex).Cells("UUID").Value
                    txtFolio.Text = sender.Rows(rowIndex).Cells("Folio").Value
                End If
            End If
        End If

        dgFacturas.Visible = False
    End Sub

    Private Sub txtFolio_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFolio.TextChanged
        ' Every change of the folio text reruns the search query. Clearing the box hides the grid.
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            BuscarFacturas()
        Else
            dgFacturas.Visible = False
        End If
    End Sub

    Private Sub txtFolio_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolio.KeyPress
        'Si se pulsó la tecla ENTER
        If e.KeyChar = Convert.ToChar(13) Then
            ' Enter in the folio box moves focus into the results grid, where dgFacturas_Enter
            ' selects the first row.
            dgFacturas.Focus()
        End If
    End Sub

    Private Sub btnCargarXML_Click(sender As System.Object, e As System.EventArgs) Handles btnCargarXML.Click
        With OpenFileDialog1
            .Filter = "Archivos XML (*.xml)|*.xml"
            .FilterIndex = 2
            .FileName = ""
        End With

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim rutaXML As String = OpenFileDialog1.FileName
            LeeXML(rutaXML)
        End If
    End Sub

    ''' <summary>
    ''' Reads the file as a stream and keeps the RFC attribute of cfdi:Emisor and the UUID attribute
    ''' of tfd:TimbreFiscalDigital. Attribute names are compared in upper case, so Rfc and RFC both
    ''' match. The UUID is copied only when the issuer RFC equals the company's RFC. Any other file
    ''' leaves the box unchanged and shows no message.
    ''' </summary>
    Private Sub LeeXML(RutaXML As String)
        Dim UUID As String = ""
        Dim RFCEMisor As String = ""

        Dim oXmlDtReader As New Xml.XmlTextReader(RutaXML)
        ' With no resolver, external resources referenced by the file, such as DTDs, are not
        ' fetched.
        oXmlDtReader.XmlResolver = Nothing
        Try
        While oXmlDtReader.Read
            If oXmlDtReader.NodeType = Xml.XmlNodeType.Element Then
                If oXmlDtReader.Name = "cfdi:Emisor" Then
                    If oXmlDtReader.HasAttributes Then
                        While oXmlDtReader.MoveToNextAttribute 'Leer los atributos

                            If oXmlDtReader.Name.ToUpper = "RFC" Then
                                RFCEMisor = oXmlDtReader.Value
                            End If
                        End While
                    End If
                End If

                If oXmlDtReader.Name = "tfd:TimbreFiscalDigital" Then
                    If oXmlDtReader.HasAttributes Then
                        While oXmlDtReader.MoveToNextAttribute 'Leer los atributos

                            If oXmlDtReader.Name.ToUpper = "UUID" Then
                                UUID = oXmlDtReader.Value
                            End If
                        End While
                    End If
                End If
            End If
        End While

        If UUID <> "" And RFCEMisor = DatosEmpresa.RFC Then
            txtUUID.Text = UUID
        End If

        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            ' The reader is closed on both success and parse errors, which releases the file.
            oXmlDtReader.Close()
        End Try
    End Sub

End Class
