' Builds a form that links one commission agent to a month's invoices and records a commission for
' each chosen invoice. A search loads the invoices for the picked month, year and company into
' dgFacturas. The agent is picked by typing in txtCodigoComisionista (which filters
' dgComisionistas), by pressing Enter, or through the frmComisionista dialog. Each route fills
' arrDatosComisionista, whose slot 0 is the agent id that saving needs. Ticking an invoice
' checkbox adds its subtotal to txtTotal, and txtTotalComisiones follows from the total and the
' percentage. Save inserts one commission record per qualifying row, then refreshes the invoices
' and resets the form.
Imports ClassDatos.datos
Imports Telerik.WinControls
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Text
Imports System.ComponentModel
Imports System.Data
Imports System.Math
Imports Telerik.WinControls.UI
Imports Telerik.WinControls.UI.Localization
Imports ClassCFDi_RALNEZO_V32.dllComprobante_3_2
Imports ClassCFDi_RALNEZO_V32.Utilerias_CFDi_V32
Imports ClassCFDiv33

Public Class frmAsociarMultiplesFacturaComisionista
  ''' <summary>
  ''' Holds the selected agent's data, filled by fnDatosComisionista: slot 0 is the id, slot 3 the
  ''' name and slot 6 the percentage. Save refuses to run while slot 0 is empty, and clearing the
  ''' agent blanks slots 0 to 10. Each assignment from fnDatosComisionista replaces it with a
  ''' 20-slot array.
  ''' </summary>
  Public arrDatosComisionista(10) As String

  Public Sub New()

    ' The rounded shape and border are set before InitializeComponent builds the controls.
    Shape = New Telerik.WinControls.RoundRectShape(12)
    Me.BorderColor = Color.Gray
    Me.BorderWidth = 0
    ' Llamada necesaria para el diseñador.
    InitializeComponent()

  End Sub

  Private Sub frmAsociarMultiplesFacturaComisionista_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    If Month(fnFechaServidor) - 1 < 0 Then
      cbMes.SelectedIndex = 11
      txtAnno.Text = Year(fnFechaServidor) - 1
    Else
      ' Month returns 1 to 12, so Month - 1 is the zero-based combo position. March gives index 2,
      ' which btnBuscar sends back as @Mes 3. Setting the index and the year text also raises
      ' their change handlers, and each of those reruns the search.
      cbMes.SelectedIndex = Month(fnFechaServidor) - 1
      txtAnno.Text = Year(fnFechaServidor)
    End If
    btnBuscar.PerformClick()
  End Sub

  Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
    Using cn As New SqlConnection(StringConection)
      Try
        Dim Nombre As String
        Dim Porcentaje As String
        Dim Comisionado As String
        Dim Comisionista As String
        Dim Serie As String
        Dim Folio As String
        Dim RfcCliente As String
        Dim idFactura As String
        Dim MontoIVA As Double
        Dim ImporteIVA As Double
        Dim PorIVA As Double
        Dim CantidadProducto As Double
        Dim Total As Double
        Using cmd As New SqlCommand
          With cmd
            .CommandType = System.Data.CommandType.StoredProcedure
            .CommandTimeout = 0
            Dim Sql As New StringBuilder
            .CommandText = "SPFacturasParaComisionesPorFecha"
            .Parameters.AddWithValue("@Mes", (cbMes.SelectedIndex + 1).ToString)
            .Parameters.AddWithValue("@Anno", txtAnno.Text)
            .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
            .Connection = cn
            .Connection.Open()
            ' Resetting the row count drops the previous results before the reader refills the
            ' grid.
            dgFacturas.RowCount = 0
            Dim i As Integer = 0
            Using Lector As SqlDataReader = .ExecuteReader
              Do While Lector.Read

                ' The grid grows by one row per record, so i always points at the row just added.
                dgFacturas.RowCount = dgFacturas.RowCount + 1

                Comisionado = Lector("Comisionado")
                Comisionista = Lector("Comisionista")
                Folio = Lector("Folio")
                Serie = Lector("Serie")
                Nombre = Lector("ClienteNombre")

                RfcCliente = Lector("RFC")
                idFactura = Lector("idFactura")
                Dim MontoSubTotal As Double = Lector("SubTotal")
                ImporteIVA = Lector("ImporteIVA")
                Total = Lector("Total")

                dgFacturas.Rows(i).Cells("Comisionado").Value = Comisionado
                dgFacturas.Rows(i).Cells("Comisionista").Value = Comisionista
                dgFacturas.Rows(i).Cells("Serie").Value = Serie
                dgFacturas.Rows(i).Cells("Folio").Value = Folio
                dgFacturas.Rows(i).Cells("Cliente").Value = Nombre
                dgFacturas.Rows(i).Cells("RFC").Value = RfcCliente
                dgFacturas.Rows(i).Cells("idFactura").Value = idFactura

                dgFacturas.Rows(i).Cells("SubTotal").Value = Format(MontoSubTotal, "c")
                dgFacturas.Rows(i).Cells("IVA").Value = Format(ImporteIVA, "c")
                dgFacturas.Rows(i).Cells("Total").Value = Format(Total, "c")

                ' Comisionado arrives as text, so a bit column reads "True". Those invoices get a
                ' read-only checkbox and cannot be ticked into the total again.
                If Comisionado = "True" Then
                  dgFacturas.Rows(i).Cells(0).ReadOnly = True
                End If
                i += 1
              Loop
            End Using
          End With
        End Using
        dgFacturas.Columns("Serie").Width = 50
        dgFacturas.Columns("Comisionista").Width = 120
      Catch ex As Exception
        ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
      Finally
        If cn.State = ConnectionState.Open Then
          cn.Close()
        End If
      End Try
    End Using
  End Sub

  Private Sub cbMes_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMes.SelectedValueChanged
    btnBuscar.PerformClick()
  End Sub

  Private Sub txtAnno_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnno.TextChanged
    btnBuscar.PerformClick()
  End Sub

  Private Sub txtCodigoComisionista_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoComisionista.TextChanged
    ' Every keystroke re-filters the agent list.
    BuscarComisionistas()
  End Sub

  Private Sub txtCodigoComisionista_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigoComisionista.KeyPress
    If e.KeyChar = Convert.ToChar(Keys.Return) Then
      ' This must run first: it sets slot 0 to the id only when exactly one agent matches. Zero
      ' matches clear it.
      If fnBuscarComisionista(txtCodigoComisionista.Text) = 0 Then
        arrDatosComisionista(0) = ""
      End If
      ' With an empty id the returned array is blank, and the name and percentage boxes keep their
      ' previous text.
      arrDatosComisionista = fnDatosComisionista(arrDatosComisionista(0))
      dgFacturas.Visible = True
      dgFacturas.Focus()
    End If
  End Sub

  Private Sub txtCodigoComisionista_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoComisionista.Enter
    dgFacturas.Visible = False
    dgComisionistas.Visible = True
    BuscarComisionistas()
  End Sub

  Private Sub btnBuscarComisionista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarComisionista.Click
    ' The dialog is modal, so the code and id are read back only after it closes.
    Dim _comisionistas As New frmComisionista()
    _comisionistas.StartPosition = FormStartPosition.CenterScreen
    _comisionistas.txtCodigoComisionista.Text = txtCodigoComisionista.Text
    _comisionistas.ShowDialog()
    txtCodigoComisionista.Text = _comisionistas.txtCodigoComisionista.Text
    arrDatosComisionista = fnDatosComisionista(_comisionistas.txtidComisionista.Text)
    dgComisionistas.Visible = False

    dgFacturas.Visible = True
    dgFacturas.Focus()
  End Sub

  Private Sub dgComisionistas_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgComisionistas.CellContentClick
    Try
      Dim indice As Int32 = e.RowIndex
      ' The id is read before the row check, so a click with RowIndex -1 fails here and ends in
      ' the catch message.
      Dim IdComisionista As Integer = sender.Rows(indice).Cells("idComisionista").Value
      If indice >= 0 Then
        txtCodigoComisionista.Text = sender.Rows(indice).Cells("CodigoComisionista").Value
        arrDatosComisionista = fnDatosComisionista(IdComisionista)
      End If
    Catch ex As Exception
      ShowErrorMessage("Seleccione el comisionista.", DatosEmpresa.Nombre)
    End Try
  End Sub

  Private Sub dgComisionistas_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgComisionistas.Enter
    If dgComisionistas.RowCount > 0 Then
      dgComisionistas.Rows(0).Selected = True
      ' Column 0 holds the hidden idComisionista, and a hidden cell cannot be current. Cells(1),
      ' the code column, is the first visible one.
      dgComisionistas.CurrentCell = dgComisionistas.Rows(0).Cells(1)
    End If
  End Sub

  Private Sub dgComisionistas_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgComisionistas.KeyDown
    ' Swallowing Enter keeps the grid from moving to the next row, so the highlighted agent stays
    ' selected for the Leave handler.
    If e.KeyCode = Keys.Enter Then e.Handled = True
  End Sub

  Private Sub dgComisionistas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgComisionistas.KeyUp
    If e.KeyCode = Keys.Enter Then
      ' Moving focus to the invoice grid raises dgComisionistas_Leave, which loads the selected
      ' agent.
      dgFacturas.Visible = True
      dgFacturas.Focus()
    End If
  End Sub

  Private Sub dgComisionistas_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgComisionistas.Leave
    If dgComisionistas.RowCount > 0 Then
      If dgComisionistas.SelectedCells.Count > 0 Then
        Dim indice As Int32 = dgComisionistas.SelectedCells(1).RowIndex
        Dim IdComisionista As Integer = dgComisionistas.Rows(indice).Cells("idComisionista").Value
        If indice >= 0 Then
          txtCodigoComisionista.Text = dgComisionistas.Rows(indice).Cells("CodigoComisionista").Value
          arrDatosComisionista = fnDatosComisionista(IdComisionista)


        End If
      End If
    Else
      ' An empty list means nothing matched the typed text, so the agent data and its displayed
      ' name and percentage are cleared.
      For i = 0 To 10
        arrDatosComisionista(i) = ""
      Next
      lblNombreComisionista.Text = ""
      txtPorcentajeComision.Text = "0"
      MessageBox.Show("Comisionista no existe", DatosEmpresa.Nombre)
    End If
    dgComisionistas.Visible = False
  End Sub

  ''' <summary>
  ''' Returns how many agents SPBuscarCliente finds for the code. Slot 0 keeps the id only on
  ''' exactly one match; a second match blanks it. With no match, slot 0 is left as it was. Errors
  ''' are swallowed, and the count reached so far is returned.
  ''' </summary>
  Public Function fnBuscarComisionista(ByVal CodigoCom As String) As Integer
    Dim cont As Integer = 0
    Using cn As New SqlConnection(StringConection)
      Try
        Using cmd As New SqlCommand
          With cmd
            .CommandType = System.Data.CommandType.StoredProcedure
            .CommandTimeout = 0
            .CommandText = "SPBuscarCliente"
            .Parameters.AddWithValue("@CodigoCom", CodigoCom)
            .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
            .Connection = cn
            .Connection.Open()
            Using LectorClientes As SqlDataReader = .ExecuteReader
              Do While LectorClientes.Read
                cont = cont + 1
                arrDatosComisionista(0) = LectorClientes("idComisionista")
                If cont > 1 Then
                  arrDatosComisionista(0) = ""
                End If
              Loop
            End Using
          End With
        End Using
      Catch ex As Exception

      Finally
        If cn.State = ConnectionState.Open Then
          cn.Close()
        End If
      End Try
    End Using
    Return cont
  End Function


  ''' <summary>
  ''' Fills dgComisionistas with the company's agents whose code or name contains the trimmed text,
  ''' or with all of them when the text is empty. Rows are ordered by name.
  ''' </summary>
  Private Sub BuscarComisionistas()
    Using cn As New SqlConnection(StringConection)
      Try
        btnBuscar.Cursor = Cursors.WaitCursor
        Dim Sql As New StringBuilder
        Sql.Append("SELECT idComisionista,CodigoComisionista,Nombre,Telefonos,eMail,Porcentaje ")
        Sql.Append("FROM Comisionista   ")
        Sql.Append(" Where  idEmpresa =")
        Sql.Append(DatosEmpresa.idEmpresa)
        If txtCodigoComisionista.Text.Trim.Length > 0 Then
          Sql.Append(" and (CodigoComisionista like '%")
          ' Single quotes are doubled before the text goes into the LIKE literal, so ab'c is
          ' written as 'ab''c'.
          Sql.Append(txtCodigoComisionista.Text.Trim.Replace("'", "''")).Append("%' ")
          Sql.Append(" Or  Nombre like '%")
          Sql.Append(txtCodigoComisionista.Text.Trim.Replace("'", "''")).Append("%') ")
        End If
        Sql.Append(" ORDER BY Nombre")
        dgComisionistas.DataSource = LoadDataSet(Sql.ToString, cn)
        ' The width settings rely on the column names produced by the SELECT above.
        dgComisionistas.Columns("idComisionista").Visible = False
        dgComisionistas.Columns("CodigoComisionista").Width = 100
        dgComisionistas.Columns("Nombre").Width = 400
        dgComisionistas.Columns("Telefonos").Width = 100
        dgComisionistas.Columns("eMail").Width = 100
        dgComisionistas.Columns("Porcentaje").Width = 100
        dgComisionistas.ClearSelection()
        Sql = Nothing
      Catch ex As Exception
        ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
      Finally
        btnBuscar.Cursor = Cursors.Hand
      End Try
    End Using
  End Sub

  ' obtiene datos del cliente al seleccionarlo ya sea de la lista o por codigo
  Public Function fnDatosComisionista(ByVal idCom As String) As String()
    ' DatosCliente(19) gives 20 slots. Slots 0 to 18 are blanked first, so a missing agent or a
    ' swallowed error returns blanks instead of Nothing.
    Dim DatosCliente(19) As String
    Using cn As New SqlConnection(StringConection)
      Try
        Dim i As Integer = 0
        For i = 0 To 18
          DatosCliente(i) = ""
        Next
        Using cmd As New SqlCommand
          With cmd
            .CommandType = System.Data.CommandType.StoredProcedure
            .CommandTimeout = 0
            .CommandText = "SPBuscarComisionistaXID"
            .Parameters.AddWithValue("@idCom", idCom)
            .Connection = cn
            If .Connection.State = ConnectionState.Closed Then
              .Connection.Open()
            End If
            Using Lector As SqlDataReader = .ExecuteReader
              ' Only the first row is read. HasRows decides whether any fields are copied.
              Lector.Read()
              If Lector.HasRows Then
                DatosCliente(0) = Lector("idComisionista")
                DatosCliente(1) = Lector("idEmpresa")
                DatosCliente(2) = Lector("CodigoComisionista")
                DatosCliente(3) = Lector("Nombre")
                DatosCliente(4) = Lector("Telefonos")
                DatosCliente(5) = Lector("eMail")
                DatosCliente(6) = Lector("Porcentaje")
                DatosCliente(7) = Lector("idUsuario")
                DatosCliente(8) = ""
                DatosCliente(9) = ""
                DatosCliente(10) = ""
                lblNombreComisionista.Text = DatosCliente(3)
                ' Writing the percentage raises txtPorcentajeComision_TextChanged, which
                ' recomputes the commission total.
                txtPorcentajeComision.Text = DatosCliente(6)
              End If
            End Using
          End With
        End Using
      Catch ex As Exception

      Finally
        If cn.State = ConnectionState.Open Then
          cn.Close()
        End If
      End Try
    End Using
    Return DatosCliente
  End Function

  Private Sub btnCerrar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
    Me.Close()
  End Sub

  ''' <summary>
  ''' Keeps txtTotal equal to the sum of the ticked subtotals. Only a dirty checkbox in column 0
  ''' changes it; any other pass writes the same total back.
  ''' </summary>
  Private Sub dgFacturas_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles dgFacturas.CurrentCellDirtyStateChanged
    Dim idFac As Integer = dgFacturas.CurrentRow.Cells("idFactura").Value
    Dim NumeroCeldaTel As Integer
    Dim valueSubTotal As Double = dgFacturas.CurrentRow.Cells("SubTotal").Value
    Dim valueTotal As Double = txtTotal.Text
    If dgFacturas.CurrentCellAddress.X = 0 Then
      Dim chkCell As DataGridViewCheckBoxCell = CType(dgFacturas.CurrentRow.Cells(0), DataGridViewCheckBoxCell)
      If dgFacturas.IsCurrentCellDirty Then
        ' Committing pushes the new tick into the cell value. Otherwise chkCell.Value would still
        ' hold the state from before the click.
        dgFacturas.CommitEdit(DataGridViewDataErrorContexts.Commit)
        NumeroCeldaTel = chkCell.Value
        ' The Boolean converts to -1 for ticked and 0 for unticked. With a total of 100 and a
        ' subtotal of 50, ticking gives 150 and unticking returns to 100.
        If NumeroCeldaTel = -1 Then
          valueTotal = valueTotal + valueSubTotal
        ElseIf NumeroCeldaTel = 0 Then
          valueTotal = valueTotal - valueSubTotal
        End If
      End If
    End If
    ' Writing the total raises txtTotal_TextChanged, which recomputes the commission.
    txtTotal.Text = valueTotal
  End Sub

  Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
    txtTotal.Text = "0.00"
    txtPorcentajeComision.Text = "0"
    txtTotalComisiones.Text = "0.00"
    dgFacturas.Visible = False
    txtComentarios.Text = ""
    txtCodigoComisionista.Text = ""
    lblNombreComisionista.Text = ""
    ' Locked checkboxes belong to invoices that already carry a commission, so only editable ones
    ' are unticked. Setting values in code does not go through the dirty-state handler, so the
    ' total stays at the 0.00 set above.
    For Each fila As DataGridViewRow In dgFacturas.Rows
      If Not fila.Cells(0).ReadOnly Then
        fila.Cells(0).Value = False
      End If
    Next

    For i = 0 To 10
      arrDatosComisionista(i) = ""
    Next
  End Sub

  Private Sub txtTotal_TextChanged(sender As Object, e As EventArgs) Handles txtTotal.TextChanged
    ' The text is compared as a number, so RadPanel1 shows whenever the total is zero or less.
    If txtTotal.Text > 0 Then
      RadPanel1.Visible = False
    Else
      RadPanel1.Visible = True
    End If
    If txtPorcentajeComision.Text <> "" And txtTotal.Text <> "" Then
      ' The empty-text checks avoid converting an empty string. A total of 1500 at 10 percent
      ' gives 150.
      txtTotalComisiones.Text = txtTotal.Text * (txtPorcentajeComision.Text / 100)

    End If
  End Sub

  Private Sub txtPorcentajeComision_TextChanged(sender As Object, e As EventArgs) Handles txtPorcentajeComision.TextChanged
    If txtPorcentajeComision.Text <> "" And txtTotal.Text <> "" Then
      txtTotalComisiones.Text = txtTotal.Text * (txtPorcentajeComision.Text / 100)
    End If
  End Sub

  Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
    ' Slot 0 is the agent id sent to the insert, so nothing is saved without it.
    If String.IsNullOrEmpty(arrDatosComisionista(0)) Then
      ShowErrorMessage("Seleccione el comisionista.", DatosEmpresa.Nombre)
      Exit Sub
    End If
    If MessageBox.Show("¿Están todos los datos correctos?", "Guardar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
      For i = 0 To dgFacturas.Rows.Count() - 1
        ' A row is sent only when its Comisionado cell converts to True and its checkbox cell is
        ' still editable.
        If dgFacturas.Rows(i).Cells("Comisionado").Value And Not dgFacturas.Rows(i).Cells(0).ReadOnly Then
          Dim MontoSubtotal As Double = dgFacturas.Rows(i).Cells("SubTotal").Value
          ' The commission is computed per invoice from its own subtotal. A subtotal of 2000 at 5
          ' percent gives 100.
          Dim totalComisiones As Double = MontoSubtotal * (txtPorcentajeComision.Text / 100)
          ' Each invoice gets its own connection, with no transaction. A failing insert is
          ' reported, and the remaining rows are still sent.
          Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd = cn.CreateCommand
              cmd.Connection = cn
              Try
                With cmd
                  .CommandType = System.Data.CommandType.StoredProcedure
                  .CommandTimeout = 0
                  .CommandText = "SPInsertFacturaComisionista"
                  .Parameters.AddWithValue("@idComisionista", arrDatosComisionista(0))
                  .Parameters.AddWithValue("@idFactura", dgFacturas.Rows(i).Cells("idFactura").Value)
                  .Parameters.AddWithValue("@MontoOriginal", MontoSubtotal)
                  .Parameters.AddWithValue("@MontoBase", MontoSubtotal)
                  ' Currency signs and thousands separators are stripped before the percentage is
                  ' passed.
                  .Parameters.AddWithValue("@PorcentajeComision", txtPorcentajeComision.Text.Replace("$", "").Replace(",", ""))
                  .Parameters.AddWithValue("@ImporteComision", totalComisiones)
                  .Parameters.AddWithValue("@Comentarios", txtComentarios.Text)
                  .Parameters.AddWithValue("@idUsuario", idUsuario)
                  Dim par As New SqlParameter("@idFacturaComisionista", SqlDbType.Int)
                  par.Direction = System.Data.ParameterDirection.Output
                  cmd.Parameters.Add(par)
                  cmd.ExecuteNonQuery()
                End With
              Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
              Finally
                If cn.State = ConnectionState.Open Then
                  cn.Close()
                End If
              End Try
            End Using
          End Using
        End If
      Next
      ' Reloading first shows the invoices that were just saved, and clearing afterward resets the
      ' ticks, totals and agent for the next entry.
      btnBuscar.PerformClick()
      btnLimpiar.PerformClick()

    End If
  End Sub
End Class
