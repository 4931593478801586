' Handles picking invoice concepts, entering their amounts and keeping the detail grid in order on
' the invoice form. A concept is chosen from the product grid, by typing its identifier and
' pressing Enter, or through the search button. fnBuscarConcepto and the fnDatosConcepto overloads
' query FacturasConstConceptos and fill the shared arrDatosConcepto array, and
' btnAgregarConcepto_Click reads that array when it adds a row to dgDetalle. The drag handlers
' share the row-index fields so that detail rows can be reordered by dragging with the left
' button.
Imports System.Data.SqlClient
Imports Telerik.WinControls.UI
Imports ClassDatos


Partial Public Class frmFacturaConstConDetalle33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Holds the concept currently selected. Index 0 is its id, 1 the company, 2 the identifier and
    ''' 3 the description, and an empty index 0 means no concept was found.
    ''' </summary>
    Private arrDatosConcepto() As String
    Private dragBoxFromMouseDown As Rectangle
    Private rowIndexFromMouseDown As Integer
    Private rowIndexOfItemUnderMouseToDrop As Integer

    ''' <summary>
    ''' Loads the concept through the integer-id overload from the clicked row's id. Focus moves to
    ''' the amount box afterwards, even when an error message was shown.
    ''' </summary>
    Private Sub dgProductos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductos.CellContentClick
        Try
            Dim rowIndex As Integer = e.RowIndex
            Dim IdConcepto As Integer = sender.Rows(rowIndex).Cells("idFacturaConstConcepto").Value

            If rowIndex >= 0 Then
                txtConcepto.Text = sender.Rows(rowIndex).Cells("IdentificadorConcepto").Value
                arrDatosConcepto = fnDatosConcepto(IdConcepto)
            End If

        Catch ex As Exception
            datos.ShowErrorMessage("Seleccione producto", DatosEmpresa.Nombre)
        End Try

        txtImporte.Focus()
    End Sub

    ''' <summary>
    ''' Reads the single concept whose id matches. Slots 0 to 9 start as empty strings, so when no
    ''' row is found or the query fails, the caller sees "" in slot 0. Slot 10 is never assigned and
    ''' stays Nothing.
    ''' </summary>
    Private Function fnDatosConcepto(ByVal idConcep As Integer) As String()
        Dim arrtmpDatos(10) As String

        Using cnn As New SqlConnection(StringConection)
            Try

                For i As Integer = 0 To 9
                    arrtmpDatos(i) = ""
                Next

                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idFacturaConstConcepto,idEmpresa,IdentificadorConcepto,Descripcion " &
                                       "FROM FacturasConstConceptos " &
                                       "WHERE idFacturaConstConcepto = @idConc "

                        .Parameters.AddWithValue("@idConc", idConcep)

                        .Connection = cnn
                        .Connection.Open()

                        Using rsConcepto As SqlDataReader = .ExecuteReader
                            ' Only the first row is read. HasRows then tells whether the query
                            ' matched anything at all.
                            rsConcepto.Read()

                            If rsConcepto.HasRows Then
                                arrtmpDatos(0) = rsConcepto("idFacturaConstConcepto")
                                arrtmpDatos(1) = rsConcepto("idEmpresa")
                                arrtmpDatos(2) = rsConcepto("IdentificadorConcepto")
                                arrtmpDatos(3) = rsConcepto("Descripcion")

                                ' Sets the on-form description label as a side effect, so a
                                ' successful lookup always refreshes it.
                                lblConcepto.Text = arrtmpDatos(3)

                            End If

                        End Using
                    End With
                End Using

            Catch ex As Exception
            Finally
                If cnn.State = ConnectionState.Open Then cnn.Close()
            End Try
        End Using

        Return arrtmpDatos
    End Function

    ''' <summary>
    ''' Same result layout as the id overload, but keyed on the typed identifier. An unknown
    ''' identifier yields an array whose slot 0 is empty.
    ''' </summary>
    Private Function fnDatosConcepto(ByVal IdentificadorConcep As String) As String()
        Dim arrtmpDatos(10) As String

        Using cnn As New SqlConnection(StringConection)
            Try

                For i As Integer = 0 To 9
                    arrtmpDatos(i) = ""
                Next

                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        ' Matches on the identifier within the current company, as
                        ' fnBuscarConcepto does, so another company's concept is never loaded.
                        .CommandText = "Select idFacturaConstConcepto,idEmpresa,IdentificadorConcepto,Descripcion " &
                                       "FROM FacturasConstConceptos " &
                                       "WHERE IdentificadorConcepto = @idConc and idEmpresa = @idEmp"

                        .Parameters.AddWithValue("@idConc", IdentificadorConcep)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)

                        .Connection = cnn
                        .Connection.Open()

                        Using rsConcepto As SqlDataReader = .ExecuteReader
                            rsConcepto.Read()

                            If rsConcepto.HasRows Then
                                arrtmpDatos(0) = rsConcepto("idFacturaConstConcepto")
                                arrtmpDatos(1) = rsConcepto("idEmpresa")
                                arrtmpDatos(2) = rsConcepto("IdentificadorConcepto")
                                arrtmpDatos(3) = rsConcepto("Descripcion")

                                lblConcepto.Text = arrtmpDatos(3)

                            End If

                        End Using
                    End With
                End Using

            Catch ex As Exception
            Finally
                If cnn.State = ConnectionState.Open Then cnn.Close()
            End Try
        End Using

        Return arrtmpDatos
    End Function

    ''' <summary>
    ''' Reports whether the identifier exists for the current company. Only HasRows is used and the
    ''' column values are ignored. If an exception occurs, control reaches the end without a Return,
    ''' so the Boolean default of False comes back.
    ''' </summary>
    Private Function fnBuscarConcepto(ByVal codConcepto As String) As Boolean
        Using cnn As New SqlConnection(StringConection)

            Try

                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select idFacturaConstConcepto,idEmpresa,IdentificadorConcepto,Descripcion " &
                                       "FROM FacturasConstConceptos " &
                                       "WHERE IdentificadorConcepto = @idConc " &
                                       "and idEmpresa = @idEmp"

                        .Parameters.AddWithValue("@idConc", codConcepto)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)

                        .Connection = cnn
                        .Connection.Open()

                        Using rsConcepto As SqlDataReader = .ExecuteReader
                            rsConcepto.Read()

                            If rsConcepto.HasRows Then
                                Return True
                            Else
                                Return False
                            End If

                        End Using
                    End With
                End Using

            Catch ex As Exception
            Finally
                If cnn.State = ConnectionState.Open Then cnn.Close()
            End Try
        End Using

    End Function

    Private Sub txtConcepto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtConcepto.KeyPress
        ' Enter looks up the typed identifier. Focus moves on to the amount only when a concept
        ' was found, so an unknown code keeps the cursor in the concept box.
        If (e.KeyChar = Convert.ToChar(Keys.Enter)) Then
            arrDatosConcepto = fnDatosConcepto(txtConcepto.Text)

            If arrDatosConcepto(0) <> "" Then
                txtImporte.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Adds one detail row from the selected concept and the amount and tax inputs. A disabled save
    ''' button marks the invoice as already saved, so no rows are added then.
    ''' </summary>
    Private Sub btnAgregarConcepto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarConcepto.Click

        If btnGuardar.Enabled = False Then
            datos.ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' A failed lookup leaves slot 0 empty, which is what stops a missing concept from being
        ' added.
        If arrDatosConcepto(0) = "" Then
            datos.ShowErrorMessage("Debe seleccionar el concepto.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If txtImporte.Text = "" Then
            datos.ShowErrorMessage("Importe no puede quedar en blanco.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' CDbl throws on text it cannot parse as a number, for example a lone ".".
        Dim num As Double = CDbl(txtImporte.Text)
        ' Each check box becomes a 1/0 flag in the row.
        Dim iImpuestoRetenido As Integer = CType(IIf(chkRetenido.Checked = True, 1, 0), Integer)
        Dim iImpuestoTrasladado As Integer = CType(IIf(chkTrasladado.Checked = True, 1, 0), Integer)
        Dim iDescuento As Integer = CType(IIf(chkDescuento.Checked = True, 1, 0), Integer)
        ' Column order is id, description, amount, retained flag, retained rate, transferred flag,
        ' transferred rate and discount flag. The rate text is copied as it stands, even when its
        ' box is hidden.
        dgDetalle.Rows.Add(arrDatosConcepto(0), arrDatosConcepto(3), num, iImpuestoRetenido, txtTasaRetenido.Text, iImpuestoTrasladado, txtTasaTrasladado.Text, iDescuento)

        ' ActualizaTotal runs while the grid already holds the new row, and only afterwards are
        ' the entry fields cleared through LimpiaCamposDetalle.
        Call ActualizaTotal()
        LimpiaCamposDetalle()

        txtConcepto.Focus()
    End Sub

    ''' <summary>
    ''' Every key goes to NumConFracTextBox first. Enter then acts like the add button, so a concept
    ''' can be entered entirely from the keyboard.
    ''' </summary>
    Private Sub txtImporte_KeyPress_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtImporte.KeyPress
        Call NumConFracTextBox(sender, e)

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregarConcepto.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Runs when either total box loses focus. Empty or "0" becomes "0.00" so the parse below has a
    ''' number to read.
    ''' </summary>
    Private Sub txtAlcanceLiquido_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalGeneral.Leave, txtAlcanceLiquido.Leave
        If txtAlcanceLiquido.Text = "0" Or txtAlcanceLiquido.Text = "" Then
            txtAlcanceLiquido.Text = "0.00"
        End If
        If txtTotalGeneral.Text = "0" Or txtTotalGeneral.Text = "" Then
            txtTotalGeneral.Text = "0.00"
        End If

        ' The "$" and "," are stripped before parsing, so "$1,234.50" becomes 1234.5. The amount
        ' then goes to Numalet.ToCardinal and the result is shown in upper case.
        lblCantidadLetras.Text = Numalet.ToCardinal(CDbl(txtTotalGeneral.Text.Replace("$", "").Replace(",", ""))).ToUpper()
        lblCantidadLetrasAlcanceLiquido.Text = Numalet.ToCardinal(CDbl(txtAlcanceLiquido.Text.Replace("$", "").Replace(",", ""))).ToUpper()



    End Sub

    ''' <summary>
    ''' The existence check needs the invoice header to validate first. An unknown identifier opens
    ''' the concepts form so a new one can be captured.
    ''' </summary>
    Private Sub btnBuscarConcepto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarConcepto.Click
        If btnGuardar.Enabled = False Then
            datos.ShowErrorMessage("Esta factura ya está guardada, no se puede modificar.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If ValidaCamposEncabezado() Then
            ' The company-filtered check runs first. Only then are the data loaded through the
            ' identifier overload, which applies the same filter.
            If fnBuscarConcepto(txtConcepto.Text) Then
                arrDatosConcepto = fnDatosConcepto(txtConcepto.Text)

            Else
                datos.ShowValidationMessage("Concepto no existe", DatosEmpresa.Nombre)

                Dim frmConc As New frmFacturaConstConceptos
                frmConc.StartPosition = FormStartPosition.CenterScreen
                frmConc.ShowDialog()

                ' The identifier from the concepts form is copied into the box, but
                ' arrDatosConcepto is not reloaded here. A further Enter or search is needed
                ' before the concept can be added.
                txtConcepto.Text = frmConc.txtIdentificadorConcepto.Text
                txtConcepto.Focus()
            End If
        Else
            datos.ShowErrorMessage("Información incompleta en los datos de la factura.", DatosEmpresa.Nombre)
        End If


    End Sub

    ''' <summary>
    ''' After the units dialog closes, the combo is refilled and its last item selected. If the list
    ''' is empty, Count - 1 is -1 and clears the selection.
    ''' </summary>
    Private Sub btnUnidadMedida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnidadMedida.Click
        With New frmUnidadMedida
            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
        End With

        Call FillUnidadMedida(cbUnidadMedida)
        cbUnidadMedida.SelectedIndex = cbUnidadMedida.Items.Count - 1
    End Sub

    ''' <summary>
    ''' Moves the row taken from rowIndexFromMouseDown to the row under the drop point. Screen
    ''' coordinates are converted to grid coordinates first.
    ''' </summary>
    Private Sub Grid_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragDrop
        Dim clientPoint As Point = dgDetalle.PointToClient(New Point(e.X, e.Y))
        rowIndexOfItemUnderMouseToDrop = dgDetalle.HitTest(clientPoint.X, clientPoint.Y).RowIndex

        ' A drop outside any row gives -1 and is ignored.
        If (rowIndexOfItemUnderMouseToDrop = -1) Then
            Return
        End If

        If (e.Effect = DragDropEffects.Move) Then

            Dim rowToMove As DataGridViewRow = TryCast(e.Data.GetData(GetType(DataGridViewRow)), DataGridViewRow)
            ' The row is removed before it is inserted again, so the target index refers to the
            ' grid after removal. Dragging row 1 onto row 3 shifts the old row 3 to index 2, and
            ' the moved row lands after it at 3.
            dgDetalle.Rows.RemoveAt(rowIndexFromMouseDown)
            dgDetalle.Rows.Insert(rowIndexOfItemUnderMouseToDrop, rowToMove)
        End If
    End Sub

    Private Sub Grid_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles dgDetalle.DragOver
        ' Always reports Move, which is the effect the drop handler checks for.
        e.Effect = DragDropEffects.Move
    End Sub

    ''' <summary>
    ''' Starts a drag only while the left button is down, a source row is recorded (not -1) and the
    ''' pointer has left dragBoxFromMouseDown. Small movements during a click therefore don't start
    ''' a drag.
    ''' </summary>
    Private Sub Grid_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgDetalle.MouseMove
        If e.Button = MouseButtons.Left Then

            If (rowIndexFromMouseDown = -1) Then
                Return
            End If

            Try
                Dim moveEffect As DragDropEffects

                If (dragBoxFromMouseDown <> Rectangle.Empty AndAlso Not dragBoxFromMouseDown.Contains(e.X, e.Y)) Then
                    moveEffect = sender.DoDragDrop(dgDetalle.Rows(rowIndexFromMouseDown), DragDropEffects.Move)
                End If
            Catch exc As Exception
                ' Drag failures are absorbed so a mouse move never raises an error.
                exc.Data.Clear()

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only the amount column reacts, and only on data rows, not the header.
    ''' </summary>
    Private Sub dgDetalle_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentDoubleClick
        If (dgDetalle.Columns(e.ColumnIndex).Name = "clImporte") Then
            If (e.RowIndex >= 0) Then
                Dim row As Integer = e.RowIndex
                ' Cancel returns an empty string, which leaves the amount as it was. A number is
                ' stored as one and the totals are recalculated.
                Dim i As String = InputBox("Capture importe")
                If IsNumeric(i) Then
                    sender.Rows(row).Cells("clImporte").Value = CDbl(i)
                    ActualizaTotal()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Ctrl+F runs LimpiaTodo and then opens the preload dialog. KeyData must equal exactly Control
    ''' plus F, so other modifiers don't trigger it.
    ''' </summary>
    Private Sub frmFacturaConstConDetalle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            Case Keys.Control Or Keys.F
                LimpiaTodo()

                With New frmPreCargarFacturaConstDetalle33
                    .StartPosition = FormStartPosition.CenterScreen
                    .ShowDialog()
                End With
        End Select
    End Sub

    Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click
        With New frmFacturaConstFirmas33
            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Shared by both rate boxes. The same key filter applies, and Enter adds the concept just as
    ''' it does from the amount box.
    ''' </summary>
    Private Sub txtTasaRetenido_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTasaTrasladado.KeyPress, txtTasaRetenido.KeyPress
        Call NumConFracTextBox(sender, e)

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregarConcepto.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' The retained-rate label and box are shown only while the retained check box is ticked.
    ''' </summary>
    Private Sub chkRetenido_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRetenido.CheckedChanged
        lblTasaRetenido.Visible = chkRetenido.Checked
        txtTasaRetenido.Visible = chkRetenido.Checked
    End Sub

    ''' <summary>
    ''' The transferred-rate label and box follow the transferred check box in the same way.
    ''' </summary>
    Private Sub chkTrasladado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTrasladado.CheckedChanged
        lblTasaTrasladado.Visible = chkTrasladado.Checked
        txtTasaTrasladado.Visible = chkTrasladado.Checked
    End Sub


    ''' <summary>
    ''' Opens the complements dialog for the invoice id shown in txtidFactura, passing along
    ''' TipoComprobante33.
    ''' </summary>
    Private Sub btnComplementos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplementos.Click
        With New frmComplementos33(txtidFactura.Text, TipoComprobante33)

            .StartPosition = FormStartPosition.CenterScreen
            .ShowDialog()
        End With
    End Sub
End Class
