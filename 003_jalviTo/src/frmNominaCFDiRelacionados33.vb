' Edits the list of related CFDI entries for one payroll receipt and hands the result back to the
' calling code. The constructor takes the receipt id and relation type. On load the grid is filled
' from the public array when the receipt id is empty, or otherwise from
' NOMINA_MovimientosCFDiRelacionados. Rows are added by searching stamped payroll movements by
' folio or UUID in a pop-up grid, or by reading a UUID from an XML file. Saving writes to the
' database only for an existing receipt, then copies the grid into vDatosNominaCFDiRelacionados
' and the chosen relation into vidTipoRel, which the caller reads after the form closes.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos.datos

Public Class frmNominaCFDiRelacionados33


    ''' <summary>
    ''' An empty value marks a receipt that is not yet stored: rows then come from and go to the
    ''' public array instead of the database.
    ''' </summary>
    Dim vidRecibo As String
    Public vidTipoRel As String
    ''' <summary>
    ''' Starts as an empty array (upper bound -1). The caller may fill it before showing the form,
    ''' and it is rebuilt only when saving succeeds.
    ''' </summary>
    Public vDatosNominaCFDiRelacionados(-1) As TDatosCFDiRelacionados

    ''' <summary>
    ''' The shape and border are set before InitializeComponent. The ids are kept for the Load
    ''' handler, which runs later.
    ''' </summary>
    Sub New(idRecibo As String, idTipoRel As String)
        MyBase.New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        InitializeComponent()
        vidRecibo = idRecibo
        vidTipoRel = idTipoRel
    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Close()
    End Sub

    Private Sub frmCFDiRelacionados33_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        FillTipoRelacion(cbTipoRelacion)
        ' The relation type is selected only after FillTipoRelacion has filled the list, so the
        ' value has an item to match.
        cbTipoRelacion.SelectedValue = vidTipoRel
        Call CargarDetalles()
    End Sub

    ''' <summary>
    ''' Deleting a row only changes the grid. The stored set changes only when saving replaces it.
    ''' </summary>
    Private Sub dgDetalle_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        If dgDetalle.Columns(e.ColumnIndex).Name = "clEliminar" Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
        End If

    End Sub

    ''' <summary>
    ''' For an unsaved receipt the rows are copied from the array. With the initial empty array,
    ''' LBound is 0 and UBound is -1, so the loop adds nothing.
    ''' </summary>
    Private Sub CargarDetalles()
        If vidRecibo = "" Then
            If vDatosNominaCFDiRelacionados.Length > -1 Then

                For i As Integer = LBound(vDatosNominaCFDiRelacionados) To UBound(vDatosNominaCFDiRelacionados)

                    dgDetalle.Rows.Add(vDatosNominaCFDiRelacionados(i).idFacturaRelacionada, _
                                       vDatosNominaCFDiRelacionados(i).Folio, _
                                       vDatosNominaCFDiRelacionados(i).UUID)
                Next
            End If

        Else
            ' Values are added in the order id, Folio, UUID, which must match the grid's column
            ' order.
            Using cnn As New SqlConnection(StringConection)
                Try
                    Using cmd As New SqlCommand
                        With cmd
                            .CommandType = CommandType.Text
                            .CommandText = "SELECT idNominaMovimientoRelacionada ,Folio ,UUID  FROM NOMINA_MovimientosCFDiRelacionados " & _
                                           "Where idNominaMovimiento = @idRecibo  "
                            .Parameters.AddWithValue("@idRecibo", vidRecibo)

                            .Connection = cnn
                            If .Connection.State = ConnectionState.Closed Then
                                .Connection.Open()
                            End If

                            Using dr As SqlDataReader = .ExecuteReader
                                While dr.Read
                                    dgDetalle.Rows.Add(dr.Item("idNominaMovimientoRelacionada"), dr.Item("Folio"), dr.Item("UUID"))
                                End While
                            End Using
                        End With ' Command
                    End Using ' Command

                Catch ex As Exception
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    ' If loading fails, saving is disabled, because saving deletes the whole
                    ' stored set and would replace it with a grid that is incomplete.
                    btnGuardar.Enabled = False
                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try

            End Using
        End If
    End Sub

    ''' <summary>
    ''' Appending "" turns Nothing into an empty string, and doubling apostrophes lets the value sit
    ''' inside a single-quoted SQL literal. For example, O'Brien becomes O''Brien.
    ''' </summary>
    Private Function TextoSql(ByVal valor As Object) As String
        Return CStr(valor & "").Replace("'", "''")
    End Function

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click


        ' A selected value of "0" counts as no relation type chosen.
        If cbTipoRelacion.SelectedValue = "0" Then
            ShowErrorMessage("Debe seleccionar el tipo de relación.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If dgDetalle.RowCount = 0 Then
            ShowErrorMessage("Debe seleccionar al menos un CFDi relacionado.", DatosEmpresa.Nombre)
            Exit Sub
        End If


        ' When the receipt id is empty, nothing is written here. The rows only travel back through
        ' the public array and vidTipoRel.
        If vidRecibo <> "" Then
            Dim SqlStr As String = ""


            ' The delete must run before the inserts. Saving replaces the whole stored set with
            ' the grid contents, so rows removed in the grid disappear and nothing is stored
            ' twice. Delete and inserts run as one transaction, so a failure keeps the old set.
            SqlStr = "SET XACT_ABORT ON; BEGIN TRANSACTION; DELETE FROM NOMINA_MovimientosCFDiRelacionados WHERE idNominaMovimiento = '" & TextoSql(vidRecibo) & "';"

            ' One INSERT is appended for each grid row to the same batch. With two rows, the batch
            ' sent is DELETE, INSERT, INSERT, COMMIT, in a single call to
            ' EjecutarQuerySinResultados.
            For i As Integer = 0 To dgDetalle.Rows.Count - 1
                SqlStr &= "INSERT INTO NOMINA_MovimientosCFDiRelacionados " & _
                         "(idNominaMovimiento, idNominaMovimientoRelacionada  ,Folio  ,UUID )  " & _
                         "VALUES ('" & TextoSql(vidRecibo) & _
                         "','" & TextoSql(dgDetalle.Rows(i).Cells("clidNominaMovimientoRelacionada").Value) & _
                         "','" & TextoSql(dgDetalle.Rows(i).Cells("clFolio").Value) & _
                         "','" & TextoSql(dgDetalle.Rows(i).Cells("clUUID").Value) & "');"
            Next
            SqlStr &= " COMMIT TRANSACTION;"

            EjecutarQuerySinResultados(SqlStr)

        End If

        ' The check above guarantees at least one row, so the array gets at least one element,
        ' with indexes 0 to Count-1.
        ReDim vDatosNominaCFDiRelacionados(dgDetalle.Rows.Count - 1)

        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            Dim DatosConceptoTemp As New TDatosCFDiRelacionados()
            ' The idFacturaRelacionada field holds the related payroll movement id taken from the
            ' grid.
            DatosConceptoTemp.idFacturaRelacionada = dgDetalle.Rows(i).Cells("clidNominaMovimientoRelacionada").Value
            DatosConceptoTemp.Folio = dgDetalle.Rows(i).Cells("clFolio").Value
            DatosConceptoTemp.UUID = dgDetalle.Rows(i).Cells("clUUID").Value
            vDatosNominaCFDiRelacionados(i) = DatosConceptoTemp
        Next

        ' Only this save path updates vidTipoRel. Cancel closes without touching either public
        ' field, so the caller keeps its earlier values.
        vidTipoRel = cbTipoRelacion.SelectedValue

        Me.Close()

    End Sub

    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click

        ' Adds whatever the three text boxes hold at this moment, then clears them and returns
        ' focus to the folio box for the next entry.
        dgDetalle.Rows.Add(txtidNominaMovimientoRelacionada.Text, txtFolio.Text, txtUUID.Text)
        txtFolio.Text = ""
        txtUUID.Text = ""
        txtidNominaMovimientoRelacionada.Text = ""
        dgFacturas.Visible = False
        txtFolio.Select()
    End Sub

    ''' <summary>
    ''' Entering the folio box shows the search results again only when it already has text.
    ''' </summary>
    Private Sub txtFolio_Enter(sender As Object, e As System.EventArgs) Handles txtFolio.Enter
        dgFacturas.Visible = False
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            Call BuscarRecibos()
        Else
            dgFacturas.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Lists only movements of the current company that have a non-empty UUID, matching the typed
    ''' text anywhere in Folio or UUID, oldest first. The column formatting below looks columns up
    ''' by the names in this SELECT, so renaming a selected column breaks those lines.
    ''' </summary>
    Private Sub BuscarRecibos()
        Using cnn As New SqlConnection(StringConection)
            Try
                Dim stb As New StringBuilder
                stb.Append("SELECT idNominaMovimiento,Folio, Fecha, NETO, UUID ")
                stb.Append("FROM NOMINA_Movimientos ")
                stb.Append("Where  isnull(UUID,'') <> '' and idEmpresa =")
                stb.Append(DatosEmpresa.idEmpresa)

                If txtFolio.Text.Trim.Length > 0 Then
                    stb.Append(" and (Folio like '%").Append(TextoSql(txtFolio.Text.Trim)).Append("%' ")
                    stb.Append(" Or  UUID like '%").Append(TextoSql(txtFolio.Text.Trim)).Append("%') ")
                End If

                stb.Append(" ORDER BY Fecha")

                dgFacturas.DataSource = LoadDataSet(stb.ToString, cnn)

                dgFacturas.Columns("idNominaMovimiento").Visible = False
                ' For example, 1234567.5 shows as 1,234,567.50.
                dgFacturas.Columns("NETO").DefaultCellStyle.Format = "###,###,##0.00"
                dgFacturas.Columns("NETO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                dgFacturas.ClearSelection()
                stb = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub txtUUID_Enter(sender As Object, e As System.EventArgs) Handles txtUUID.Enter
        dgFacturas.Visible = False
    End Sub

    ''' <summary>
    ''' Copies the clicked movement into the text boxes and moves focus to Agregar, so one more
    ''' click or Enter adds it.
    ''' </summary>
    Private Sub dgFacturas_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        Dim i As Int32 = e.RowIndex
        If i >= 0 Then
            txtidNominaMovimientoRelacionada.Text = sender.Rows(i).Cells("idNominaMovimiento").Value
            txtUUID.Text = sender.Rows(i).Cells("UUID").Value
            txtFolio.Text = sender.Rows(i).Cells("Folio").Value

        End If
        btnAgregar.Focus()
    End Sub

    ''' <summary>
    ''' Column 0 holds the hidden id, and a hidden cell cannot become the current cell, so the first
    ''' visible column (1) is used.
    ''' </summary>
    Private Sub dgFacturas_Enter(sender As Object, e As System.EventArgs) Handles dgFacturas.Enter
        If dgFacturas.RowCount > 0 Then
            dgFacturas.Rows(0).Selected = True
            dgFacturas.CurrentCell = dgFacturas.Rows(0).Cells(1)

        End If
    End Sub

    ''' <summary>
    ''' Swallowing Enter here stops the grid from moving down a row before KeyUp runs.
    ''' </summary>
    Private Sub dgFacturas_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Moving focus away fires dgFacturas_Leave, which copies the selected row into the text boxes.
    ''' </summary>
    Private Sub dgFacturas_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnAgregar.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the grid by keyboard or click takes the selected row as the choice and then hides
    ''' the results.
    ''' </summary>
    Private Sub dgFacturas_Leave(sender As Object, e As System.EventArgs) Handles dgFacturas.Leave
        If dgFacturas.RowCount > 0 Then
            If dgFacturas.SelectedCells.Count > 0 Then
                Dim i As Int32 = dgFacturas.SelectedCells(1).RowIndex
                If i >= 0 Then
                    txtidNominaMovimientoRelacionada.Text = sender.Rows(i).Cells("idNominaMovimiento").Value
                    txtUUID.Text = sender.Rows(i).Cells("UUID").Value
                    txtFolio.Text = sender.Rows(i).Cells("Folio").Value

                End If
            End If
        End If
        dgFacturas.Visible = False
    End Sub

    ''' <summary>
    ''' Each change to the folio text runs a fresh database search, and clearing the text hides the
    ''' results.
    ''' </summary>
    Private Sub txtFolio_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFolio.TextChanged
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            Call BuscarRecibos()
        Else
            dgFacturas.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Enter in the folio box moves into the results grid, where dgFacturas_Enter preselects the
    ''' first row.
    ''' </summary>
    Private Sub txtFolio_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolio.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            dgFacturas.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only the chosen path is passed on; all parsing happens in LeeXML.
    ''' </summary>
    Private Sub btnCargarXML_Click(sender As System.Object, e As System.EventArgs) Handles btnCargarXML.Click

        With OpenFileDialog1
            .Filter = "Archivos XML (*.xml)|*.xml"
            .FilterIndex = 2
            .FileName = ""
        End With
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim RutaXML As String = OpenFileDialog1.FileName
            Call LeeXML(RutaXML)
        End If
    End Sub

    ''' <summary>
    ''' Reads the file as a forward-only stream. It keeps the RFC attribute of cfdi:Emisor and the
    ''' UUID attribute of tfd:TimbreFiscalDigital, comparing attribute names in upper case. If a
    ''' node repeats, the last value read wins.
    ''' </summary>
    Private Sub LeeXML(ByVal RutaXML As String)
        Dim xmlReader As System.Xml.XmlTextReader
        Dim UUID As String = ""
        Dim RFCEmisor As String = ""

        xmlReader = New System.Xml.XmlTextReader(RutaXML)
        ' With no resolver, external resources named in the file are not fetched.
        xmlReader.XmlResolver = Nothing
        Try
        Do While (xmlReader.Read())
            Select Case xmlReader.NodeType
                'Buscamos el nodo "cfdi:Emisor"
                Case Xml.XmlNodeType.Element
                    If xmlReader.Name = "cfdi:Emisor" Then
                        If xmlReader.HasAttributes Then
                            While xmlReader.MoveToNextAttribute
                                'Obtenemos el RFC del emisor.
                                If xmlReader.Name.ToUpper = "RFC" Then : RFCEmisor = xmlReader.Value : End If
                            End While
                        End If
                    End If
                    If xmlReader.Name = "tfd:TimbreFiscalDigital" Then
                        If xmlReader.HasAttributes Then
                            While xmlReader.MoveToNextAttribute
                                'Obtenemos el UUID de la Factura.
                                If xmlReader.Name.ToUpper = "UUID" Then : UUID = xmlReader.Value : End If
                            End While
                        End If
                    End If

            End Select

        Loop

        ' The UUID is taken only when the issuer RFC equals the company's own RFC. If another
        ' issuer's file is chosen, the text boxes stay as they were and no message is shown.
        If UUID <> "" And RFCEmisor = DatosEmpresa.RFC Then
            txtUUID.Text = UUID
        End If
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            ' Closing in Finally releases the file even when the XML fails to parse.
            xmlReader.Close()
        End Try
    End Sub


End Class
