' Lets the user view and edit the RFC and time-percentage rows stored for one payroll movement,
' whose id is passed to the constructor. On load the rows for that id are read into the grid. The
' add button validates the text boxes and appends a row, and the delete column removes one. Saving
' replaces every stored row for the id with the grid's contents inside a single transaction, then
' closes the form.
Imports System.Data.SqlClient
Imports ClassDatos

Public Class frmSubcontratacion33
    ''' <summary>
    ''' Movement id given to the constructor; both the load query and the save use it, so the grid
    ''' always belongs to this one id.
    ''' </summary>
    Dim ld_idNominaMovimiento As Integer

    Public Sub New(ByVal idNominaMovimiento As Integer)
        'para que el diseñador de Windows Forms funcione 
        InitializeComponent()

        'Agregue cualquier inicialización después de la llamada a InitializeComponent().

        ld_idNominaMovimiento = idNominaMovimiento
    End Sub
    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Public Sub BuscarDetallesSubcontratacion(idNominaMov As Integer)
        ' Clears the grid first so that repeated calls do not duplicate rows.
        dgDetalleSubcontratacion.RowCount = 0

        Using cn As New SqlConnection(StringConection)
            Try
                'Conectarse y ejecutar la consulta de almacenamiento
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT  idSubcontratacion,RFCLabora ,PorcentajeTiempo FROM NOMINA_MovimientosSubcontratacion WHERE idNominaMovimiento = @idMov  "
                        .Parameters.AddWithValue("@idMov", idNominaMov)

                        .Connection = cn
                        .Connection.Open()

                        Using dr As SqlDataReader = .ExecuteReader
                            While dr.Read
                                ' Columns are added by position: id, RFC, percentage, in the same
                                ' order as the SELECT list.
                                dgDetalleSubcontratacion.Rows.Add(dr("idSubcontratacion"), dr("RFCLabora"), dr("PorcentajeTiempo"))
                            End While
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' Saving would replace the stored entries with an empty grid, so it is blocked.
                MessageBox.Show(ex.Message)
                btnGuardar.Enabled = False
                Exit Sub
            Finally
                ' Runs even after the Exit Sub in the Catch, so the connection is closed on both
                ' paths.
                If cn.State = ConnectionState.Open Then cn.Close()
            End Try
        End Using
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Using cn As New SqlConnection(StringConection)
            cn.Open()

            Dim transaction As SqlTransaction
            transaction = cn.BeginTransaction

            Try
                ' The list holds the DELETE first and then one INSERT per grid row, so they run in
                ' that order.
                Dim lst_insert As ArrayList = GuardarDetalleSubcontratacion(ld_idNominaMovimiento)

                For Each item As SqlCommand In lst_insert
                    Using cmd As SqlCommand = item
                        cmd.Connection = cn
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()
                    End Using
                Next

                ' The old rows are removed only if every insert succeeds; otherwise the rollback
                ' keeps the stored rows as they were.
                transaction.Commit()

            Catch ex As Exception
                MessageBox.Show(ex.Message)
                transaction.Rollback()
                ' The form stays open so the grid edits are not lost.
                Exit Sub

            Finally
                If cn.State = ConnectionState.Open Then cn.Close()
            End Try
        End Using

        Me.Close()
    End Sub
    Private Function GuardarDetalleSubcontratacion(idRecibo As Integer) As ArrayList
        Dim cmd As SqlCommand
        Dim lst_insert As New ArrayList

        '''''''''''Delete de Detalle de recibo
        cmd = New SqlCommand("DELETE FROM NOMINA_MovimientosSubcontratacion WHERE idNominaMovimiento = @idRecibo")
        cmd.Parameters.AddWithValue("@idRecibo", idRecibo)
        ' With an empty grid only this DELETE runs, so saving clears all stored rows for the id.
        lst_insert.Add(cmd) '''''

        For i = 0 To dgDetalleSubcontratacion.Rows.Count - 1
            Dim rfc As String
            rfc = CStr(dgDetalleSubcontratacion.Rows(i).Cells("clRFCLabora").Value)

            Dim porcentaje As String
            porcentaje = CStr(dgDetalleSubcontratacion.Rows(i).Cells("clPorcentajeTiempo").Value)

            cmd = New SqlCommand("INSERT INTO NOMINA_MovimientosSubcontratacion (" & _
                        "idNominaMovimiento,RFCLabora,PorcentajeTiempo" & _
                        ") " & _
                        " VALUES (@idRecibo,@rfc,@porcentaje);")
            cmd.Parameters.AddWithValue("@idRecibo", idRecibo)
            ' A null cell becomes an empty string, so the parameter is never null.
            cmd.Parameters.AddWithValue("@rfc", If(rfc, ""))
            cmd.Parameters.AddWithValue("@porcentaje", If(porcentaje, ""))
            lst_insert.Add(cmd)

        Next

        Return lst_insert
    End Function
    Private Sub SimularTeclaTAB(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Turns Enter into a Tab keystroke so focus moves to the next control.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub txtPorcentajeTiempo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPorcentajeTiempo.KeyPress
        SoloEnterosTextBox(sender, e)
        ' After SoloEnterosTextBox has handled the key, Enter in the percentage box adds the row
        ' without clicking the button.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnAgregarSubcontratacion.PerformClick()
    End Sub

    Private Sub btnAgregarSubcontratacion_Click(sender As Object, e As EventArgs) Handles btnAgregarSubcontratacion.Click
        'Valida RFC
        If Not System.Text.RegularExpressions.Regex.IsMatch(txtRFCLabora.Text, "^[A-ZÑ&]{3,4}[0-9]{2}[0-1][0-9][0-3][0-9][A-Z0-9][A-Z0-9][0-9A-Z]$") Then
            MessageBox.Show("Teclee un RFC valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtRFCLabora.Focus()
        ElseIf Not IsNumeric(txtPorcentajeTiempo.Text) OrElse (CInt(txtPorcentajeTiempo.Text) = 0 Or CInt(txtPorcentajeTiempo.Text) > 100) Then
            datos.ShowErrorMessage("Debe ser entre 0 y 100.", DatosEmpresa.Nombre)
            txtPorcentajeTiempo.Focus()
        Else 'ACEPTADO
            'RFC y porcentaje de tiempo
            dgDetalleSubcontratacion.Rows.Add("", txtRFCLabora.Text, txtPorcentajeTiempo.Text)
            LimpiaCamposSubcontratacion()
            txtRFCLabora.Focus()
        End If
    End Sub

    Private Sub LimpiaCamposSubcontratacion()
        txtRFCLabora.Text = ""
        ' Resets the percentage to "0", which the add check rejects until the user types a new
        ' value.
        txtPorcentajeTiempo.Text = "0"
    End Sub

    Private Sub frmSubcontratacion33_Load(sender As Object, e As EventArgs) Handles Me.Load
        BuscarDetallesSubcontratacion(ld_idNominaMovimiento)
        txtRFCLabora.Select()
    End Sub
    Private Sub dgDetalleSubcontratacion_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalleSubcontratacion.CellContentClick
        ' RowIndex >= 0 ignores clicks on the header row; only the delete column removes a row,
        ' and the change reaches the database only when saved.
        If e.RowIndex >= 0 AndAlso dgDetalleSubcontratacion.Columns(e.ColumnIndex).Name = "clEliminarSubcontratacion" Then
            dgDetalleSubcontratacion.Rows.RemoveAt(e.RowIndex)
        End If

    End Sub
End Class
