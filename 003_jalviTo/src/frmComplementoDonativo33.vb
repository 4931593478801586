''' <summary>
''' Edits the donee complement (authorization number, authorization date and legend) attached to an
''' invoice. The invoice id given to the constructor decides where the data lives. With an empty id,
''' the fields are read from and written back to frmFactura33.DatosComplementoDonataria only. With a
''' non-empty id, Load reads the row from FacturasComplementoDonatarias and Guardar replaces it. On
''' Load, TraeDatosDetalle fills the boxes first, and only then is an empty legend defaulted to
''' DatosEmpresa.Leyenda. Guardar ends by copying the three fields into
''' frmFactura33.DatosComplementoDonataria and closing, unless the database write throws.
''' </summary>
Public Class frmComplementoDonativo33

    ''' <summary>
    ''' An empty string switches both loading and saving to the in-memory
    ''' frmFactura33.DatosComplementoDonataria instead of the database.
    ''' </summary>
    Private vidFact As String
    Public Sub New(idfact As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        vidFact = idfact
    End Sub
    Private Sub frmAduanaDetalle_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TraeDatosDetalle(vidFact)

        ' Runs after TraeDatosDetalle, so the company default fills in only when neither the
        ' shared data nor the stored row supplied a legend. A missing row also clears the legend,
        ' so it gets the default too.
        If txtLeyenda.Text = "" Then
            txtLeyenda.Text = DatosEmpresa.Leyenda
        End If
    End Sub
    Private Sub TraeDatosDetalle(id As String)
        ' Tests the field rather than the id parameter, which hold the same value when called from
        ' Load.
        If vidFact = "" Then
            txtNumeroAutorizacion.Text = frmFactura33.DatosComplementoDonataria.NumeroAutorizacion
            txtFechaAutorizacion.Text = frmFactura33.DatosComplementoDonataria.fechaAutorizacion
            txtLeyenda.Text = frmFactura33.DatosComplementoDonataria.Leyenda
        Else
            Using Cnn As New SqlClient.SqlConnection(StringConection)
                Try
                    Using Cmd As New SqlClient.SqlCommand
                        With Cmd
                            .CommandType = CommandType.Text
                            ' The ISNULL wrappers keep DBNull out of the text box assignments
                            ' below.
                            .CommandText = "SELECT isnull(idComplementoDonatarias,0) as idComplementoDonatarias  ,isnull(NumeroAutorizacion,'') as NumeroAutorizacion,isnull(fechaAutorizacion,'')  as fechaAutorizacion,isnull(leyenda,'') as leyenda FROM FacturasComplementoDonatarias Where idFactura = @idFact"
                            .Parameters.AddWithValue("@idFact", id)
                            .Connection = Cnn
                            If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                            Using dr = .ExecuteReader
                                ' Only the first matching row is used. When the query matched
                                ' nothing, all four boxes are cleared.
                                dr.Read()
                                If dr.HasRows Then
                                    txtidComplementoDonatarias.Text = dr("idComplementoDonatarias")
                                    txtNumeroAutorizacion.Text = dr("NumeroAutorizacion")
                                    txtFechaAutorizacion.Text = dr("fechaAutorizacion")
                                    txtLeyenda.Text = dr("leyenda")
                                Else
                                    txtidComplementoDonatarias.Text = ""
                                    txtNumeroAutorizacion.Text = ""
                                    txtFechaAutorizacion.Text = ""
                                    txtLeyenda.Text = ""
                                End If
                            End Using

                        End With
                    End Using

                Catch ex01 As Exception
                    ' A failed load disables Guardar, so a form showing incomplete data cannot
                    ' delete and overwrite the stored row.
                    MsgBox(ex01.Message)
                    btnGuardar.Enabled = False
                Finally
                    If Cnn.State = ConnectionState.Open Then Cnn.Close()
                End Try
            End Using
        End If

    End Sub
    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        If vidFact <> "" Then
            Dim fech As String
            Dim tran As SqlClient.SqlTransaction = Nothing

            Using Cnn As New SqlClient.SqlConnection(StringConection)
                Try
                    Cnn.Open()
                    tran = Cnn.BeginTransaction()
                    ' Delete-then-insert in one transaction leaves exactly one row for the
                    ' invoice, and a failed insert also undoes the delete.
                    Using Cmd As New SqlClient.SqlCommand("DELETE FROM FacturasComplementoDonatarias WHERE idFactura = @idFact", Cnn, tran)
                        Cmd.Parameters.AddWithValue("@idFact", vidFact)
                        Cmd.ExecuteNonQuery()
                    End Using

                    ' Only the database copy goes through FechaISO; the shared data below receives
                    ' the raw text box value.
                    fech = FechaISO(txtFechaAutorizacion.Text)
                    Using Cmd As New SqlClient.SqlCommand("INSERT INTO FacturasComplementoDonatarias(idFactura,NumeroAutorizacion,fechaAutorizacion,leyenda) VALUES (@idFact,@NumeroAutorizacion,@fechaAutorizacion,@leyenda);", Cnn, tran)
                        Cmd.Parameters.AddWithValue("@idFact", vidFact)
                        Cmd.Parameters.AddWithValue("@NumeroAutorizacion", txtNumeroAutorizacion.Text)
                        Cmd.Parameters.AddWithValue("@fechaAutorizacion", fech)
                        Cmd.Parameters.AddWithValue("@leyenda", txtLeyenda.Text)
                        Cmd.ExecuteNonQuery()
                    End Using
                    tran.Commit()
                Catch ex As Exception
                    ' tran is still Nothing if opening the connection or beginning the transaction
                    ' failed. A rollback failure is swallowed so the original error is the one
                    ' shown.
                    If tran IsNot Nothing Then
                        Try
                            tran.Rollback()
                        Catch
                        End Try
                    End If
                    MsgBox(ex.Message)
                    ' Leaving here skips the shared-data update and keeps the form open for
                    ' another try.
                    Exit Sub
                End Try
            End Using
        End If
        frmFactura33.DatosComplementoDonataria.NumeroAutorizacion = Me.txtNumeroAutorizacion.Text
        frmFactura33.DatosComplementoDonataria.fechaAutorizacion = Me.txtFechaAutorizacion.Text
        frmFactura33.DatosComplementoDonataria.Leyenda = Me.txtLeyenda.Text
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        ' Discards edits: neither the database nor the shared data is changed.
        Me.Close()
    End Sub
End Class
