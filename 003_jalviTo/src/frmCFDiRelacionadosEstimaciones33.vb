' Edits the list of related documents for one invoice, where each row holds a related invoice id,
' folio and UUID. When an invoice id is passed in, rows are loaded from the
' FacturasCFDiRelacionados table and later rewritten there. When the id is empty, rows come only
' from the shared DatosCFDiRelacionados array on frmFacturaConstConDetalle33 and go back only to
' it. The user adds rows by typing a folio or UUID to search stamped invoices in dgFacturas,
' picking one into the text boxes and pressing Agregar, or by reading a UUID from an XML file.
' Saving also copies the chosen relation type into that form's txtTipoRelacion.
Imports System.Text
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataGridViewCellStyle
Imports Telerik.WinControls
Imports Telerik.WinControls.Primitives
Imports Telerik.WinControls.Enumerations
Imports Telerik.WinControls.UI
Imports ClassDatos

Public Class frmCFDiRelacionadosEstimaciones33

    ''' <summary>
    ''' Id of the invoice whose relations are edited; an empty string means the database is neither
    ''' read on load nor written on save.
    ''' </summary>
    Private vidFact As String
    ''' <summary>
    ''' Relation type to preselect in cbTipoRelacion when the form loads.
    ''' </summary>
    Private vidTipoRel As String
    Private vTipoComprobante As String

    ''' <summary>
    ''' Shape and border are set before InitializeComponent; the arguments are only stored here and
    ''' are first used by the Load handler.
    ''' </summary>
    Public Sub New(ByVal idfact As String, ByVal idTipoRel As String, ByVal Tipo As String)
        MyBase.New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        InitializeComponent()

        vidFact = idfact
        vidTipoRel = idTipoRel
        vTipoComprobante = Tipo
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The combo is filled before vidTipoRel is assigned so the value can match a loaded item; the
    ''' grid is filled afterwards.
    ''' </summary>
    Private Sub frmCFDiRelacionados33_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTipoRelacion(Me.cbTipoRelacion)
        cbTipoRelacion.SelectedValue = vidTipoRel
        CargarDetalles()
    End Sub

    Private Sub dgDetalle_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentClick
        ' Only clicks in the delete column remove a row; clicks in other cells leave the grid
        ' unchanged.
        If dgDetalle.Columns(e.ColumnIndex).Name = "clEliminar" Then
            dgDetalle.Rows.RemoveAt(e.RowIndex)
        End If
    End Sub

    Private Sub CargarDetalles()
        ' Unsaved invoice: rows are copied in index order from the array kept on
        ' frmFacturaConstConDetalle33, as id, folio, UUID.
        If vidFact = "" Then
            If frmFacturaConstConDetalle33.DatosCFDiRelacionados.Length > -1 Then
                For i As Integer = LBound(frmFacturaConstConDetalle33.DatosCFDiRelacionados) To UBound(frmFacturaConstConDetalle33.DatosCFDiRelacionados) Step 1
                    dgDetalle.Rows.Add(frmFacturaConstConDetalle33.DatosCFDiRelacionados(i).idFacturaRelacionada, frmFacturaConstConDetalle33.DatosCFDiRelacionados(i).Folio, frmFacturaConstConDetalle33.DatosCFDiRelacionados(i).UUID)
                Next

            End If
        Else
            ' Saved invoice: the id is passed as a parameter, and each reader row becomes one grid
            ' row in the same column order as the array branch.
            Using conn As New SqlConnection(StringConection)
                Try
                    Using cmd As New SqlCommand
                        With cmd
                            .CommandType = CommandType.Text
                            .CommandText = "SELECT idFacturaRelacionada ,Folio ,UUID  FROM FacturasCFDiRelacionados Where idFactura = @idFact  "
                            .Parameters.AddWithValue("@idFact", vidFact)
                            .Connection = conn
                            If .Connection.State = ConnectionState.Closed Then .Connection.Open()

                            Using reader As SqlDataReader = .ExecuteReader

                                While reader.Read
                                    dgDetalle.Rows.Add(reader.Item("idFacturaRelacionada"), reader.Item("Folio"), reader.Item("UUID"))
                                End While

                            End Using
                        End With
                    End Using

                Catch ex As Exception
                    ' Saving is disabled after a load failure because saving deletes the stored
                    ' rows first, so a partial grid would replace them.
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    btnGuardar.Enabled = False
                Finally
                    If conn.State = ConnectionState.Open Then conn.Close()
                End Try
            End Using

        End If


    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' A relation type other than "0" and at least one row are both required; otherwise a
        ' message is shown and the form stays open.
        If cbTipoRelacion.SelectedValue = "0" Then
            datos.ShowErrorMessage("Debe seleccionar el tipo de relación.", DatosEmpresa.Nombre)
        ElseIf dgDetalle.RowCount = 0 Then
            datos.ShowErrorMessage("Debe seleccionar al menos un CFDi relacionado.", DatosEmpresa.Nombre)
        Else
            ' For a saved invoice the stored relations are replaced wholesale: all rows for the id
            ' are deleted, then one INSERT runs per grid row, with single quotes in the cell texts
            ' doubled so they stay inside the SQL literals.
            If vidFact <> "" Then
                Dim strSQL As String

                strSQL = ""
                strSQL = "DELETE FROM FacturasCFDiRelacionados WHERE idFactura = " & vidFact

                EjecutarQuerySinResultados(strSQL)

                For i As Integer = 0 To dgDetalle.Rows.Count - 1
                    strSQL = "INSERT INTO FacturasCFDiRelacionados (idFactura, idFacturaRelacionada  ,Folio  ,UUID )  " &
                             "VALUES (" & vidFact & "," &
                             "'" & Convert.ToString(dgDetalle.Rows(i).Cells("clidFacturaRelacionada").Value).Replace("'", "''") & "'," &
                             "'" & Convert.ToString(dgDetalle.Rows(i).Cells("clFolio").Value).Replace("'", "''") & "'," &
                             "'" & Convert.ToString(dgDetalle.Rows(i).Cells("clUUID").Value).Replace("'", "''") & "');"

                    EjecutarQuerySinResultados(strSQL)
                Next

            End If

            ' ReDim without Preserve resizes the shared array to the grid's row count, so 3 rows
            ' give indexes 0 to 2, and it is refilled in grid order. This runs for saved and
            ' unsaved invoices alike, so the calling form sees the same list.
            ReDim frmFacturaConstConDetalle33.DatosCFDiRelacionados(dgDetalle.Rows.Count - 1)
            Dim DatosRelacionados As TDatosCFDiRelacionados
            For i As Integer = 0 To dgDetalle.Rows.Count - 1
                DatosRelacionados = New TDatosCFDiRelacionados

                DatosRelacionados.idFacturaRelacionada = dgDetalle.Rows(i).Cells("clidFacturaRelacionada").Value
                DatosRelacionados.Folio = dgDetalle.Rows(i).Cells("clFolio").Value
                DatosRelacionados.UUID = dgDetalle.Rows(i).Cells("clUUID").Value
                'END PASO VALORES
                frmFacturaConstConDetalle33.DatosCFDiRelacionados(i) = DatosRelacionados
            Next

            ' The relation type goes back through the calling form's text box just before this
            ' form closes.
            frmFacturaConstConDetalle33.txtTipoRelacion.Text = cbTipoRelacion.SelectedValue

            Me.Close()
        End If

    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        ' Only the UUID box is checked, so a row can be added with an empty id or folio, for
        ' example when the UUID came from an XML file.
        If txtUUID.Text = "" Then
            datos.ShowErrorMessage("Debe seleccionar un comprobante", DatosEmpresa.Nombre)
            txtFolio.Select()
            Exit Sub
        End If


        ' After the row is added, the inputs are cleared and the search grid is hidden so the next
        ' lookup starts fresh.
        dgDetalle.Rows.Add(txtidFacturaRelacionada.Text, txtFolio.Text, txtUUID.Text)
        txtFolio.Text = ""
        txtUUID.Text = ""
        txtidFacturaRelacionada.Text = ""
        dgFacturas.Visible = False
        txtFolio.Select()
    End Sub

    ''' <summary>
    ''' Re-entering the folio box with text already in it reopens the search grid with fresh
    ''' results.
    ''' </summary>
    Private Sub txtFolio_Enter(sender As Object, e As EventArgs) Handles txtFolio.Enter
        dgFacturas.Visible = False
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True

            Me.BuscarFacturas()
        Else
            dgFacturas.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Lists the current company's invoices that have a non-empty UUID, ordered by date. When
    ''' txtFolio has text, that text must appear anywhere in Folio or UUID, so typing 12 matches
    ''' folio A123. The id column is hidden but kept, because the selection handlers read it.
    ''' </summary>
    Private Sub BuscarFacturas()
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Dim strSQL As New StringBuilder
                strSQL.Append("SELECT idFactura,Folio, Fecha, Total, UUID ")
                strSQL.Append("FROM Facturas ")
                strSQL.Append("Where  isnull(UUID,'') <> '' and idEmpresa =")
                strSQL.Append(DatosEmpresa.idEmpresa)
                If Me.txtFolio.Text.Trim.Length > 0 Then
                    strSQL.Append(" and (Folio like '%")
                    strSQL.Append(txtFolio.Text.Trim.Replace("'", "''")).Append("%' ")
                    strSQL.Append(" Or  UUID like '%")
                    strSQL.Append(txtFolio.Text.Trim.Replace("'", "''")).Append("%') ")

                End If

                strSQL.Append(" ORDER BY Fecha")
                dgFacturas.DataSource = datos.LoadDataSet(strSQL.ToString, cn)
                dgFacturas.Columns("idFactura").Visible = False

                ' Total shows thousands separators and two decimals, so 1234.5 appears as
                ' 1,234.50.
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "###,###,##0.00"
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' Clearing the selection keeps the first row from looking chosen until the user
                ' picks one.
                dgFacturas.ClearSelection()
                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using

    End Sub

    Private Sub txtUUID_Enter(sender As Object, e As EventArgs) Handles txtUUID.Enter
        dgFacturas.Visible = False
    End Sub

    Private Sub dgFacturas_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFacturas.CellContentClick
        ' Header clicks give a negative row index and fill nothing, but focus still moves to
        ' Agregar.
        Dim rowindex = e.RowIndex
        If rowindex >= 0 Then
            ' Setting txtFolio raises its TextChanged handler, which reruns the search with the
            ' picked folio.
            Me.txtidFacturaRelacionada.Text = sender.Rows(rowindex).Cells("idFactura").Value
            Me.txtUUID.Text = sender.Rows(rowindex).Cells("UUID").Value
            Me.txtFolio.Text = sender.Rows(rowindex).Cells("Folio").Value
        End If

        Me.btnAgregar.Focus()

    End Sub

    ''' <summary>
    ''' Entering the grid makes the first row selected and current, so pressing Enter or leaving the
    ''' grid has a row to take.
    ''' </summary>
    Private Sub dgFacturas_Enter(sender As Object, e As EventArgs) Handles dgFacturas.Enter
        If dgFacturas.RowCount > 0 Then
            dgFacturas.Rows(0).Selected = True
            dgFacturas.CurrentCell = dgFacturas.Rows(0).Cells(1)
        End If

    End Sub

    ''' <summary>
    ''' Enter is swallowed on KeyDown so the grid does not step to the next row; KeyUp then moves
    ''' focus to Agregar.
    ''' </summary>
    Private Sub dgFacturas_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub dgFacturas_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgFacturas.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.btnAgregar.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the grid, for example when Enter moves focus to Agregar, copies the row found
    ''' through the selected cells into the text boxes and then hides the grid.
    ''' </summary>
    Private Sub dgFacturas_Leave(sender As Object, e As EventArgs) Handles dgFacturas.Leave
        If dgFacturas.RowCount > 0 Then
            If dgFacturas.SelectedCells.Count > 0 Then
                Dim rowindex = dgFacturas.SelectedCells(1).RowIndex
                If rowindex >= 0 Then
                    Me.txtidFacturaRelacionada.Text = sender.Rows(rowindex).Cells("idFactura").Value
                    Me.txtUUID.Text = sender.Rows(rowindex).Cells("UUID").Value
                    Me.txtFolio.Text = sender.Rows(rowindex).Cells("Folio").Value
                End If
            End If
        End If

        dgFacturas.Visible = False
    End Sub

    ''' <summary>
    ''' Every change that leaves text in the folio box reruns the search; clearing the box hides the
    ''' grid.
    ''' </summary>
    Private Sub txtFolio_TextChanged(sender As Object, e As EventArgs) Handles txtFolio.TextChanged
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            Me.BuscarFacturas()
        Else
            dgFacturas.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Enter, character 13, moves focus to the results grid, whose Enter handler then selects the
    ''' first row.
    ''' </summary>
    Private Sub txtFolio_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolio.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            Me.dgFacturas.Focus()
        End If
    End Sub

    Private Sub cbTipoRelacion_Leave(sender As Object, e As EventArgs) Handles cbTipoRelacion.Leave
    End Sub

    ''' <summary>
    ''' The file name is reset on each open; if the dialog is cancelled, the form is left unchanged.
    ''' </summary>
    Private Sub btnCargarXML_Click(sender As Object, e As EventArgs) Handles btnCargarXML.Click

        With OpenFileDialog1
            .Filter = "Archivos XML (*.xml)|*.xml"
            .FilterIndex = 2
            .FileName = ""
        End With


        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim RutaXML As String = OpenFileDialog1.FileName
            LeeXML(RutaXML)
        End If

    End Sub

    ''' <summary>
    ''' Streams the XML file and scans the attributes of cfdi:Emisor and tfd:TimbreFiscalDigital
    ''' elements, matching attribute names without regard to case. If several stamp elements exist,
    ''' the last UUID wins. A found UUID goes into txtUUID, otherwise the box keeps its value. Read
    ''' or parse errors are shown as a message, and the reader is closed in every case.
    ''' </summary>
    Private Sub LeeXML(ByVal RutaXML As String)
        Dim UUID As String = ""
        Dim Rfc As String = ""
        Dim oXml As New System.Xml.XmlTextReader(RutaXML)
        Try
        oXml.DtdProcessing = Xml.DtdProcessing.Ignore

        Do While (oXml.Read)
            Select Case oXml.NodeType

                Case Xml.XmlNodeType.Element 'Reviso si el nodo actual es un elemento (etiqueta)
                    If oXml.Name = "cfdi:Emisor" Then 'Sí el nombre del elemento es "cfdi:Emisor", significa que estoy en la ruta correcta.
                        If oXml.HasAttributes Then 'Pregunto si la etiqueta "cfdi:Emisor" tiene atributos (propiedades).
                            Do While oXml.MoveToNextAttribute 'Inicio un ciclo para leer los atributos.
                                If oXml.Name.ToUpper = "RFC" Then
                                    Rfc = oXml.Value
                                End If
                            Loop
                        End If
                    End If

                    If oXml.Name = "tfd:TimbreFiscalDigital" Then 'Sí el nombre del elemento es "tfd:TimbreFiscalDigital", significa que estoy en la ruta correcta.
                        If oXml.HasAttributes Then 'Pregunto si la etiqueta "tfd:TimbreFiscalDigital" tiene atributos (propiedades).
                            Do While oXml.MoveToNextAttribute 'Inicio un ciclo para leer los atributos.
                                If oXml.Name.ToUpper = "UUID" Then
                                    UUID = oXml.Value
                                End If
                            Loop
                        End If
                    End If
            End Select
        Loop
        If UUID <> "" Then
            Me.txtUUID.Text = UUID
        End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            oXml.Close()
        End Try
    End Sub

End Class
