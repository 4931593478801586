' Edits the list of related CFDI for one invoice and hands the list back to frmFactura33. The
' constructor stores the invoice id and relation type, and Load fills the relation combo before
' selecting that type and loading the rows. Rows come either from
' frmFactura33.DatosCFDiRelacionados, when the invoice id is empty, or from the
' FacturasCFDiRelacionados table. The user adds rows by picking a stamped invoice from a search
' grid that follows the Folio box, or by taking the UUID from an XML file. Saving rewrites the
' table when an id exists, then always refills frmFactura33's array and relation-type text.
Imports ClassDatos.datos

Public Class frmCFDiRelacionados33

    ''' <summary>
    ''' An empty string means the invoice is not stored yet: the list then lives only in
    ''' frmFactura33's array, and saving skips the database.
    ''' </summary>
    Private vidFact As String
    Private vidTipoRel As String
    Private vTipoComprobante As String
    Public Sub New(ByVal idfact As String, ByVal idTipoRel As String, ByVal Tipo As String)

        MyBase.New()

        ' The window shape and border are set on the base form before InitializeComponent builds
        ' the controls.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ' The arguments are kept in fields because Load and save read them later.
        vidFact = idfact
        vidTipoRel = idTipoRel
        vTipoComprobante = Tipo
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub frmCFDiRelacionados33_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo must be filled first, or setting SelectedValue finds no matching item.
        ModuleGenerales.FillTipoRelacion(cbTipoRelacion)
        Me.cbTipoRelacion.SelectedValue = vidTipoRel
        CargarDetalles()
    End Sub

    Private Sub dgDetalle_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        ' Removal touches only the grid; the table changes on save, which deletes and re-inserts
        ' the whole list.
        Select Case dgDetalle.Columns(e.ColumnIndex).Name

            Case "clEliminar"
                dgDetalle.Rows.RemoveAt(e.RowIndex)

        End Select

    End Sub

    ''' <summary>
    ''' Both sources add cells in the order id, Folio, UUID, which must match the grid's column
    ''' order.
    ''' </summary>
    Private Sub CargarDetalles()
        If vidFact = "" Then
            If frmFactura33.DatosCFDiRelacionados.Length > -1 Then
                ' An array re-dimensioned to -1 has LBound 0 and UBound -1, so the loop adds no
                ' rows.
                For i = LBound(frmFactura33.DatosCFDiRelacionados) To UBound(frmFactura33.DatosCFDiRelacionados)
                    dgDetalle.Rows.Add(frmFactura33.DatosCFDiRelacionados(i).idFacturaRelacionada, frmFactura33.DatosCFDiRelacionados(i).Folio, frmFactura33.DatosCFDiRelacionados(i).UUID)
                Next
            End If
        Else
            Using Conexion As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
                Try
                    Using Cmd As New SqlClient.SqlCommand
                        With Cmd
                            .CommandType = CommandType.Text
                            ' The invoice id goes in as a parameter, not as concatenated text.
                            .CommandText = "SELECT idFacturaRelacionada ,Folio ,UUID  FROM FacturasCFDiRelacionados Where idFactura = @idFact  "
                            .Parameters.AddWithValue("@idFact", vidFact)

                            .Connection = Conexion
                            If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                            Using DR As SqlClient.SqlDataReader = .ExecuteReader
                                Dim i As Integer = -1
                                While DR.Read
                                    dgDetalle.Rows.Add(DR.Item("idFacturaRelacionada"), DR.Item("Folio"), DR.Item("UUID"))
                                End While
                            End Using

                        End With
                    End Using
                Catch ex As Exception
                    ' Save is disabled after a failed load, because save replaces every stored row
                    ' with the grid's rows and a partly loaded grid would drop stored relations.
                    ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
                    btnGuardar.Enabled = False
                Finally
                    If Conexion.State = ConnectionState.Open Then Conexion.Close()
                End Try
            End Using
        End If

    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' A selected value of "0" is taken to mean that no relation type was chosen.
        If Me.cbTipoRelacion.SelectedValue = "0" Then
            ClassDatos.datos.ShowErrorMessage("Debe seleccionar el tipo de relación.", ModuleGenerales.DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' An empty list is rejected, so the array built below always has at least one element.
        If dgDetalle.RowCount = 0 Then
            ClassDatos.datos.ShowErrorMessage("Debe seleccionar al menos un CFDi relacionado.", ModuleGenerales.DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' The stored list is replaced as a whole: every row for this invoice is deleted, then each
        ' grid row is inserted again, so rows removed in the grid also leave the table. Single
        ' quotes are doubled to keep each value inside its SQL literal. Delete and inserts run as one
        ' transaction, so a failure keeps the old list.
        If Not vidFact = "" Then
            Dim Sql As String = ""

            ' XACT_ABORT ON makes any runtime error in the batch roll back the whole transaction.
            ' For example, two grid rows give one DELETE and two INSERTs, all committed together
            ' or not at all.
            Sql = "SET XACT_ABORT ON; BEGIN TRANSACTION; DELETE FROM FacturasCFDiRelacionados WHERE idFactura = '" & vidFact.Replace("'", "''") & "';"

            For i = 0 To dgDetalle.Rows.Count - 1
                ' Convert.ToString turns a Nothing cell into an empty string, so Replace has a
                ' string to work on.
                Sql &= "INSERT INTO FacturasCFDiRelacionados (idFactura, idFacturaRelacionada  ,Folio  ,UUID )  " & _
                      "VALUES ('" & vidFact.Replace("'", "''") & "','" & Convert.ToString(dgDetalle.Rows(i).Cells("clidFacturaRelacionada").Value).Replace("'", "''") & "','" & Convert.ToString(dgDetalle.Rows(i).Cells("clFolio").Value).Replace("'", "''") & "','" & Convert.ToString(dgDetalle.Rows(i).Cells("clUUID").Value).Replace("'", "''") & "');"
            Next
            Sql &= " COMMIT TRANSACTION;"
            ' The whole script runs as a single batch.
            ModuleGenerales.EjecutarQuerySinResultados(Sql)
        End If


        Dim Datos As TDatosCFDiRelacionados
        ' The array is rebuilt even when no invoice id exists. For example, 3 rows give ReDim (2),
        ' which holds indices 0 to 2.
        ReDim frmFactura33.DatosCFDiRelacionados(dgDetalle.Rows.Count - 1)

        For i = 0 To dgDetalle.Rows.Count - 1
            Datos = New TDatosCFDiRelacionados()
            Datos.idFacturaRelacionada = dgDetalle.Rows.Item(i).Cells("clidFacturaRelacionada").Value
            Datos.Folio = dgDetalle.Rows.Item(i).Cells("clFolio").Value
            Datos.UUID = dgDetalle.Rows.Item(i).Cells("clUUID").Value
            frmFactura33.DatosCFDiRelacionados(i) = Datos
        Next
        ' The chosen relation type goes back to the invoice form as text in its txtTipoRelacion
        ' box.
        frmFactura33.txtTipoRelacion.Text = Me.cbTipoRelacion.SelectedValue
        Me.Close()

    End Sub

    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' Only the UUID is required. A UUID taken from XML leaves the id box empty, so that row is
        ' added and saved with an empty idFacturaRelacionada.
        If txtUUID.Text = "" Then
            ClassDatos.datos.ShowErrorMessage("Debe seleccionar un comprobante", ModuleGenerales.DatosEmpresa.Nombre)
            txtFolio.Select()
            Exit Sub
        End If

        ' Clearing the boxes and hiding the search grid prepares the form for the next entry.
        dgDetalle.Rows.Add(txtidFacturaRelacionada.Text, txtFolio.Text, txtUUID.Text)
        txtFolio.Text = ""
        txtUUID.Text = ""
        txtidFacturaRelacionada.Text = ""
        dgFacturas.Visible = False

        txtFolio.Select()
    End Sub

    Private Sub txtFolio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFolio.Enter
        dgFacturas.Visible = False
        ' Re-entering a Folio box that already has text shows the search results again.
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            BuscarFacturas()
            Exit Sub
        End If
        dgFacturas.Visible = False

    End Sub

    ''' <summary>
    ''' Lists this company's invoices that have a non-empty UUID. The search text is matched against
    ''' Folio or UUID, with single quotes doubled. For example, "12" adds "and (Folio like '%12%' Or
    ''' UUID like '%12%')". The parentheses keep the OR inside the company filter.
    ''' </summary>
    Private Sub BuscarFacturas()
        Using Conexion As New SqlClient.SqlConnection(ModuleGenerales.StringConection)
            Try
                Dim SQL As New System.Text.StringBuilder()
                SQL.Append("SELECT idFactura,Folio, Fecha, Total, UUID ")
                SQL.Append("FROM Facturas ")
                SQL.Append("Where  isnull(UUID,'') <> '' and idEmpresa =")
                SQL.Append(ModuleGenerales.DatosEmpresa.idEmpresa)

                If (txtFolio.Text.Trim().Length > 0) Then
                    SQL.Append(" and (Folio like '%").Append(txtFolio.Text.Trim().Replace("'", "''")).Append("%' ")
                    SQL.Append(" Or  UUID like '%").Append(txtFolio.Text.Trim().Replace("'", "''")).Append("%') ")
                End If

                SQL.Append(" ORDER BY Fecha")
                ' Binding a new DataSource rebuilds the columns, so hiding and formatting are
                ' applied again after every search.
                dgFacturas.DataSource = LoadDataSet(SQL.ToString(), Conexion)
                dgFacturas.Columns("idFactura").Visible = False
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "###,###,##0.00"
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' With no row selected, the grid's Enter handler decides which row starts
                ' selected.
                dgFacturas.ClearSelection()
                SQL = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub txtUUID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUUID.Enter
        dgFacturas.Visible = False
    End Sub

    Private Sub dgFacturas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' A header click gives RowIndex -1, so the boxes are only filled for data rows. Focus
        ' moves to Add either way.
        Dim rowIndex As Integer = e.RowIndex
        If rowIndex >= 0 Then
            Me.txtidFacturaRelacionada.Text = sender.Rows(rowIndex).Cells("idFactura").Value
            Me.txtUUID.Text = sender.Rows(rowIndex).Cells("UUID").Value
            Me.txtFolio.Text = sender.Rows(rowIndex).Cells("Folio").Value
        End If
        Me.btnAgregar.Focus()

    End Sub

    Private Sub dgFacturas_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.Enter
        If dgFacturas.RowCount > 0 Then
            dgFacturas.Rows(0).Selected = True
            ' Column 0 (idFactura) is hidden, and a hidden cell cannot be the current cell, so
            ' cell 1 is used.
            dgFacturas.CurrentCell = dgFacturas.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgFacturas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled stops the grid from moving down a row. KeyUp then moves
            ' focus to Add, and Leave copies the selected row into the boxes.
            e.Handled = True
        End If
    End Sub

    Private Sub dgFacturas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyUp

        If e.KeyCode = Keys.Enter Then
            Me.btnAgregar.Focus()
        End If

    End Sub

    Private Sub dgFacturas_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgFacturas.Leave
        ' When focus leaves the grid, the selected row is copied into the boxes before the grid is
        ' hidden, so keyboard selection works like a click.
        If dgFacturas.RowCount > 0 Then

            If dgFacturas.SelectedCells.Count > 0 Then
                Dim rowIndex As Integer
                rowIndex = dgFacturas.SelectedCells(1).RowIndex
                If rowIndex >= 0 Then
                    Me.txtidFacturaRelacionada.Text = sender.Rows(rowIndex).Cells("idFactura").Value
                    Me.txtUUID.Text = sender.Rows(rowIndex).Cells("UUID").Value
                    Me.txtFolio.Text = sender.Rows(rowIndex).Cells("Folio").Value
                End If
            End If
        End If

        dgFacturas.Visible = False
    End Sub

    Private Sub txtFolio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFolio.TextChanged
        ' The database is queried again on every keystroke, and the grid is hidden once the box is
        ' empty.
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            BuscarFacturas()
            Exit Sub
        End If
        dgFacturas.Visible = False
    End Sub

    Private Sub txtFolio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolio.KeyPress
        ' Enter in the Folio box moves focus to the results, whose Enter handler selects the first
        ' row.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            dgFacturas.Focus()
        End If
    End Sub

    Private Sub cbTipoRelacion_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTipoRelacion.Leave

    End Sub

    Private Sub btnCargarXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCargarXML.Click
        Dim RutaArchivo As String

        With OpenFileDialog1
            .Filter = "Archivos XML (*.xml)|*.xml"
            .FilterIndex = 2
            .FileName = ""
        End With

        ' The file is read only when the dialog closes with OK.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            RutaArchivo = OpenFileDialog1.FileName
            LeeXML(RutaArchivo)
        End If
    End Sub

    ''' <summary>
    ''' Scans every element of the CFDI file. It keeps the Rfc attribute of cfdi:Emisor and the UUID
    ''' attribute of tfd:TimbreFiscalDigital, and a later match overwrites an earlier one. Attribute
    ''' names are compared in upper case, so "Rfc" and "RFC" both match. The UUID is only placed in
    ''' txtUUID when the issuer RFC equals the company's RFC.
    ''' </summary>
    Private Sub LeeXML(ByVal RutaXML As String)
        Dim UUID As String = ""
        Dim RFC As String = ""

        Dim rdr As New System.Xml.XmlTextReader(RutaXML)
        ' DTDs are ignored and no resolver is set, so the reader fetches no external resources.
        rdr.DtdProcessing = Xml.DtdProcessing.Ignore
        rdr.XmlResolver = Nothing
        Try
        While rdr.Read
            ' Si tiene atributos
            If rdr.NodeType = Xml.XmlNodeType.Element Then
                ' Corresponde con Emisor 
                If rdr.Name = "cfdi:Emisor" Then
                    If rdr.HasAttributes Then
                        While rdr.MoveToNextAttribute
                            ' Busca el nombre del RFC 
                            If rdr.Name.ToUpper = "RFC" Then
                                ' Rescata el valor 
                                RFC = rdr.Value
                            End If
                        End While

                    End If
                End If
                ' Corresponde con UUID (Dentro del Timbre Fiscal Digital) 
                If rdr.Name = "tfd:TimbreFiscalDigital" Then
                    If rdr.HasAttributes Then
                        While rdr.MoveToNextAttribute
                            If rdr.Name.ToUpper = "UUID" Then
                                UUID = rdr.Value
                            End If
                        End While

                    End If
                End If
            End If
        End While
        ' Si ambas condiciones son ciertas (RFC y UUID), coloca el valor dentro del control txtUuid 
        If UUID <> "" And RFC = ModuleGenerales.DatosEmpresa.RFC Then
            txtUUID.Text = UUID
        End If
        Catch ex As Exception
            ' A malformed file shows the parser's message and leaves txtUUID unchanged.
            ShowErrorMessage(ex.Message, ModuleGenerales.DatosEmpresa.Nombre)
        Finally
            ' The reader is closed in Finally so the file is released even after a parse error.
            rdr.Close()
        End Try
    End Sub


End Class
