' Records bank account movements from a form. A movement is a deposit into one account, a
' withdrawal from one account, or a transfer that withdraws from an origin account and deposits
' the same amount into a destination account. On load the account lists and the server date are
' fetched. A save validates the inputs, then checks each involved account's opening date against
' the typed date, then writes MovimientosCuentaBanco rows inside one SQL transaction. The
' operation combo's index drives the flow: 0 is unselected, 1 is a deposit, 2 a withdrawal and 3 a
' transfer, and index 3 also reveals the origin account controls.
Imports System.Data.SqlClient
Imports ClassDatos
Public Class frmTransferenciasCuentasBanco
    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Resets the form to its start state. Index and value 0 are the placeholder entries that
    ''' btnGuardar_Click rejects, and the date falls back to FechaServidor, so that field must be
    ''' set before the first call.
    ''' </summary>
    Private Sub LimpiaTodo()
        Me.cbOperacion.SelectedIndex = 0
        Me.cbCuentaOrigen.SelectedValue = 0
        Me.cbCuentaDestino.SelectedValue = 0
        Me.txtObservaciones.Text = ""
        Me.txtImporte.Text = 0
        Me.txtFecha.Text = FechaServidor
    End Sub

    Private Sub frmCobros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCuentasBancos(Me.cbCuentaOrigen)
        FillCuentasBancos(Me.cbCuentaDestino)
        ' Formatted as dd/MM/yyyy so txtFecha gets the layout the later date checks parse. This
        ' must run before LimpiaTodo, which copies it into the field.
        FechaServidor = Format(fnFechaServidor(), "dd/MM/yyyy")
        LimpiaTodo()
    End Sub

    Private Sub txtFecha_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Leave
        ' A mask with no digits trims to "/  /", so an empty date passes here. Any other value
        ' must be exactly 10 characters once spaces are removed and must parse with CDate;
        ' otherwise the message is shown and focus returns to the field.
        If Me.txtFecha.Text.Trim <> "/  /" Then
            Try
                If Me.txtFecha.Text.Trim.Replace(" ", "").Length = 10 Then
                    ' DateTest only probes the parse: CDate throws on an invalid date, and the
                    ' Catch turns that into the same message as a wrong length.
                    Dim DateTest As DateTime = CDate(Me.txtFecha.Text)
                Else
                    datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    Me.txtFecha.Focus()
                    Exit Sub
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                Me.txtFecha.Focus()
                Exit Sub
            End Try
        End If

    End Sub

    Private Sub txtSubTotal_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtImporte.KeyPress
        NumConFrac(sender, e)
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns False when the account's opening date is after the typed date. Returns True on the
    ''' same day. Any error is passed on to the caller. A null FechaApertura counts as today.
    ''' </summary>
    Private Function fnParaMovimientoEnCuenta(ByVal idCuenta As String) As Boolean
        Dim Res As Boolean
        Using cnn As New SqlClient.SqlConnection(StringConection)
            cnn.Open()
            Using cmd As SqlClient.SqlCommand = cnn.CreateCommand
                Dim Qry As String = ""
                cmd.Connection = cnn

                Try
                    ' Style 103 renders the date as dd/mm/yyyy text, the same layout as txtFecha,
                    ' so CDate reads both strings the same way under the current culture.
                    cmd.CommandText = "select convert(VARCHAR(10),isnull(FechaApertura,getdate()),103) From CuentasBancos where idCuentaBanco= @idCuentaBanco"
                    cmd.Parameters.AddWithValue("@idCuentaBanco", idCuenta)
                    Dim fha As String = cmd.ExecuteScalar
                    Dim FechaUltimoTracking As Date = CDate(fha)
                    Dim FechaGeneracion As Date = CDate(Me.txtFecha.Text)
                    If FechaUltimoTracking > FechaGeneracion Then
                        Res = False
                        Return Res
                    End If
                    Res = True
                    Return Res
                Catch ex As Exception
                    ' Rethrowing keeps the original exception for btnGuardar_Click, which shows
                    ' its message and stops the save.
                    Throw
                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If
                End Try

            End Using
        End Using
        Return Res
    End Function

    ''' <summary>
    ''' Rebuilds the four shared parameters for one insert. Clear matters because a transfer reuses
    ''' one command for two inserts, and the second must not carry the first account's parameters.
    ''' The amount loses its commas and dollar sign before being sent as a string, e.g. "$1,234.50"
    ''' becomes "1234.50".
    ''' </summary>
    Private Sub AsignaParametrosMovimiento(ByVal cmd As SqlClient.SqlCommand, ByVal idCuenta As Object)
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@idCuentaBanco", idCuenta)
        cmd.Parameters.AddWithValue("@Fecha", FechaISO(txtFecha.Text))
        cmd.Parameters.AddWithValue("@Importe", txtImporte.Text.Replace(",", "").Replace("$", ""))
        cmd.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        If Me.cbOperacion.SelectedIndex = 0 Then
            datos.ShowErrorMessage("Selecciona la operación a realizar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If Me.cbOperacion.SelectedIndex = 3 Then
            ' A transfer needs both accounts plus observations. A deposit or withdrawal needs only
            ' the destination account and observations, because both use the destination combo as
            ' their single account.
            If Me.cbCuentaOrigen.SelectedIndex = 0 Or Me.cbCuentaDestino.SelectedIndex = 0 Or Me.txtObservaciones.Text.Length = 0 Then
                datos.ShowErrorMessage("Revise la información. Faltan datos.", DatosEmpresa.Nombre)
                Exit Sub
            End If
        Else
            If Me.cbCuentaDestino.SelectedIndex = 0 Or Me.txtObservaciones.Text.Length = 0 Then
                datos.ShowErrorMessage("Revise la información. Faltan datos.", DatosEmpresa.Nombre)
                Exit Sub
            End If
        End If


        ' The selected destination account, and for a transfer the origin account, are checked
        ' against their opening date.
        Try
            ' The destination account is checked for every operation, since each of the three
            ' writes a row to it.
            If Me.cbCuentaDestino.SelectedValue <> 0 Then
                If fnParaMovimientoEnCuenta(Me.cbCuentaDestino.SelectedValue) = False Then
                    datos.ShowErrorMessage("El movimiento es anterior a la creacion de la cuenta.", DatosEmpresa.Nombre)
                    Exit Sub
                End If
            End If
            ' AndAlso skips the origin lookup for deposits and withdrawals, where the origin combo
            ' is hidden and unused.
            If Me.cbOperacion.SelectedIndex = 3 AndAlso fnParaMovimientoEnCuenta(Me.cbCuentaOrigen.SelectedValue) = False Then
                datos.ShowErrorMessage("El movimiento es anterior a la creacion de la cuenta.", DatosEmpresa.Nombre)
                Exit Sub
            End If
        Catch ex As Exception
            ' Any database or date-parse failure raised by the opening-date checks stops the save
            ' before a transaction is opened.
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Exit Sub
        End Try

        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                cnn.Open()
                Using cmd As SqlClient.SqlCommand = cnn.CreateCommand
                    Dim Qry As String = ""
                    ' All inserts of one save share this transaction. SqlCommand requires its
                    ' Transaction property to be set while a transaction is pending on the
                    ' connection.
                    Dim tran As SqlClient.SqlTransaction = cnn.BeginTransaction()
                    cmd.Connection = cnn
                    cmd.Transaction = tran
                    cmd.CommandType = CommandType.Text


                    Try
                        If cbOperacion.SelectedIndex = 1 Then

                            Qry = "INSERT INTO MovimientosCuentaBanco  (idCuentaBanco ,Fecha ,Deposito ,Observaciones) VALUES (@idCuentaBanco,@Fecha,@Importe,@Observaciones);"
                            cmd.CommandText = Qry
                            AsignaParametrosMovimiento(cmd, cbCuentaDestino.SelectedValue)
                            cmd.ExecuteNonQuery()
                        End If

                        If cbOperacion.SelectedIndex = 2 Then
                            Qry = "INSERT INTO MovimientosCuentaBanco  (idCuentaBanco ,Fecha ,Retiro ,Observaciones) VALUES (@idCuentaBanco,@Fecha,@Importe,@Observaciones);"
                            cmd.CommandText = Qry
                            AsignaParametrosMovimiento(cmd, cbCuentaDestino.SelectedValue)
                            cmd.ExecuteNonQuery()
                        End If

                        If cbOperacion.SelectedIndex = 3 Then
                            ' The check uses the balance text shown in txtSaldoOrigen, not a fresh
                            ' query. Both sides are rounded to cents, so 100.004 requested against
                            ' 100.00 available passes.
                            Dim monto As Double = CDbl(txtSaldoOrigen.Text.Replace("$", "").Replace(",", ""))
                            Dim cant As Double = CDbl(txtImporte.Text.Replace("$", "").Replace(",", ""))
                            If Math.Round(cant, 2) > Math.Round(monto, 2) Then
                                datos.ShowErrorMessage("Revise la cantidad. No hay saldo suficiente.", DatosEmpresa.Nombre)
                                Exit Sub
                            End If
                            ' The origin withdrawal is written before the destination deposit,
                            ' with the same date, amount and observations. The shared transaction
                            ' makes the pair all-or-nothing.
                            Qry = "INSERT INTO MovimientosCuentaBanco  (idCuentaBanco ,Fecha ,Retiro ,Observaciones) VALUES (@idCuentaBanco,@Fecha,@Importe,@Observaciones);"
                            cmd.CommandText = Qry
                            AsignaParametrosMovimiento(cmd, cbCuentaOrigen.SelectedValue)
                            cmd.ExecuteNonQuery()
                            Qry = "INSERT INTO MovimientosCuentaBanco  (idCuentaBanco ,Fecha ,Deposito ,Observaciones) VALUES (@idCuentaBanco,@Fecha,@Importe,@Observaciones);"
                            cmd.CommandText = Qry
                            AsignaParametrosMovimiento(cmd, cbCuentaDestino.SelectedValue)
                            cmd.ExecuteNonQuery()
                        End If
                        ' Commit runs only after the branch for the selected operation has written
                        ' all of its rows.
                        tran.Commit()

                        datos.ShowMessage("Cobros guardados correctamente", DatosEmpresa.Nombre)
                    Catch ex As Exception
                        ' Any failing insert undoes every row written so far in this save.
                        tran.Rollback()
                        datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                    Finally
                        cnn.Close()
                    End Try

                End Using
            Finally

            End Try

        End Using

        ' Reached after a commit and after a rollback alike. The early exits for missing data,
        ' date checks and insufficient balance skip it, so the entered values stay on the form.
        LimpiaTodo()
    End Sub

    ''' <summary>
    ''' Runs a statement on its own connection with no transaction or parameters. It reports only
    ''' success: any exception yields False and its message is dropped.
    ''' </summary>
    Private Function EjecutarQuerySinResultados(ByVal Qry As String) As Boolean
        Using cnn As New SqlClient.SqlConnection(StringConection)
            Dim Ejecuto As Boolean
            Try
                Using cmd As New SqlClient.SqlCommand(Qry, cnn)
                    cnn.Open()
                    cmd.ExecuteNonQuery()
                End Using
                Ejecuto = True
            Catch ex As Exception
                Ejecuto = False
            Finally
                cnn.Close()
            End Try
            Return Ejecuto
        End Using
    End Function

    ''' <summary>
    ''' Although named Leave, this runs on each selection change of the origin combo. It refreshes
    ''' the balance text that the transfer check later reads.
    ''' </summary>
    Private Sub cbCuentaOrigen_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCuentaOrigen.SelectedIndexChanged
        Me.txtSaldoOrigen.Text = Format(SaldoCuentaorigen(), "c")
    End Sub
    Private Sub cbCuentaDestino_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbCuentaDestino.SelectedIndexChanged
        Me.txtSaldoDestino.Text = Format(SaldoCuentaDestino(), "c")
    End Sub

    ''' <summary>
    ''' Reads the stored Saldo of the selected origin account. A NULL balance, a missing row or a
    ''' failed query all come back as 0, so a lookup error looks the same as an empty account.
    ''' </summary>
    Private Function SaldoCuentaorigen() As Double

        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                cnn.Open()
                Using cmd As SqlClient.SqlCommand = cnn.CreateCommand
                    Dim Qry As String = ""
                    cmd.Connection = cnn
                    Try
                        cmd.CommandText = "Select isnull(Saldo,0) From CuentasBancos Where idCuentaBanco=@idCuentaBanco"
                        cmd.Parameters.AddWithValue("@idCuentaBanco", Me.cbCuentaOrigen.SelectedValue)
                        Return CDbl(cmd.ExecuteScalar)
                    Catch ex As Exception
                        Return 0
                    Finally
                        If cnn.State = ConnectionState.Open Then
                            cnn.Close()
                        End If
                    End Try
                End Using
            Finally

            End Try

        End Using

    End Function

    ''' <summary>
    ''' Same lookup as SaldoCuentaorigen but for the destination combo. The result is only displayed
    ''' and is not used by the save checks.
    ''' </summary>
    Private Function SaldoCuentaDestino() As Double

        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                cnn.Open()
                Using cmd As SqlClient.SqlCommand = cnn.CreateCommand
                    Dim Qry As String = ""
                    cmd.Connection = cnn
                    Try
                        cmd.CommandText = "Select isnull(Saldo,0) From CuentasBancos Where idCuentaBanco=@idCuentaBanco"
                        cmd.Parameters.AddWithValue("@idCuentaBanco", Me.cbCuentaDestino.SelectedValue)
                        Return CDbl(cmd.ExecuteScalar)
                    Catch ex As Exception
                        Return 0
                    Finally
                        If cnn.State = ConnectionState.Open Then
                            cnn.Close()
                        End If
                    End Try
                End Using
            Finally

            End Try

        End Using

    End Function

    Private Sub cbOperacion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOperacion.SelectedIndexChanged
        ' The origin label, combo and balance are shown only for a transfer, the only case in
        ' which btnGuardar_Click reads them.
        If Me.cbOperacion.SelectedIndex = 3 Then
            Me.Label1.Visible = True
            Me.cbCuentaOrigen.Visible = True
            Me.Label3.Visible = True
            Me.txtSaldoOrigen.Visible = True

        Else
            Me.Label1.Visible = False
            Me.cbCuentaOrigen.Visible = False
            Me.Label3.Visible = False
            Me.txtSaldoOrigen.Visible = False

        End If
    End Sub

End Class
