' Edits the SMTP settings row for one user in the UsuarioMail table and can send a test message
' with them. On load the form maps each input control to a column in hsFields, then runs the
' search button to fill the grid. If the search returns exactly one row, it copies that row into
' the controls and switches to update mode. Saving creates or updates the row depending on
' strOptType, then reloads the company mail settings. Deleting the row returns the form to create
' mode.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Net.Mail
Imports Telerik.WinControls
Imports ClassDatos

Public Class frmUsuarioMail
    Inherits Telerik.WinControls.UI.ShapedForm
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means saving creates a new row, and "U" means saving updates the row selected in
    ''' dgMail.
    ''' </summary>
    Protected strOptType As String = String.Empty


    ''' <summary>
    ''' Maps a control name to {column name, flag, type code}. The datos helpers read these arrays
    ''' to validate, fill, insert, update and delete.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Private ld_usu As Integer
    ''' <summary>
    ''' The user id is kept until Load writes it into txtidUsuario, which the search query then
    ''' reads.
    ''' </summary>
    Public Sub New(ByVal usu As Integer)
        ' La llamada es exigida por el Diseñador de Windows Forms.
        MyBase.New()
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ld_usu = usu
        ' Inicializaciones después de la llamada a InitializeComponent().
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmConfigurarMail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        txtidUsuario.Text = ld_usu

        FillSiNo(cbSSL)

        ' begin setting field values
        strTableName = "UsuarioMail"

        ' Clearing first keeps Add from throwing on a duplicate key if Load runs again.
        hsFields.Clear()

        hsFields.Add("txtIdUsuario", New String() {"idUsuario", "K", "N"})
        hsFields.Add("txtDireccionCorreo", New String() {"DireccionCorreo", "M", "V"})
        hsFields.Add("txtSMTPHost", New String() {"SMTPHost", "M", "V"})
        hsFields.Add("txtSMTPPort", New String() {"SMTPPort", "M", "V"})
        hsFields.Add("txtUsuario", New String() {"Usuario", "M", "V"})
        hsFields.Add("txtContrasena", New String() {"Contrasena", "M", "V"})
        hsFields.Add("cbSSL", New String() {"HabilitarSSL", "M", "N"})
        hsFields.Add("txtMensaje", New String() {"Mensaje", "", "V"})

        ' PerformClick runs the search right away, so the grid is filled before its row count is
        ' checked.
        btnBuscar.PerformClick()

        ' Only exactly one row fills the controls. Zero rows, or more than one, leaves the form in
        ' create mode.
        If dgMail.RowCount = 1 Then
            dgMail.Rows(0).Selected = True
            datos.FillControlsOnSelectRow(dgMail, hsFields, Me)
            strOptType = "U"
        Else
            strOptType = String.Empty
        End If


    End Sub


    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        With Me
            Using conn As New SqlClient.SqlConnection(StringConection)
                Try
                    .btnBuscar.Cursor = Cursors.WaitCursor
                    Dim sSql As New StringBuilder
                    sSql.Append("SELECT * ")
                    sSql.Append("FROM UsuarioMail Where idUsuario =")
                    ' The text holds the integer set at load, so CInt puts a plain number into the
                    ' WHERE clause.
                    sSql.Append(CInt(Me.txtidUsuario.Text))
                    .dgMail.DataSource = datos.LoadDataSet(sSql.ToString, conn)
                    sSql = Nothing
                Catch ex As Exception
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    .btnBuscar.Cursor = Cursors.Hand
                End Try
            End Using
        End With
    End Sub


    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using cn As New SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.CreateItem(hsFields, strTableName, Me, cn)
                        ' The search is run again so the grid holds the new row, because
                        ' UpdateItem and DeleteItem both act on dgMail.
                        btnBuscar.PerformClick()
                        If dgMail.RowCount = 1 Then
                            dgMail.Rows(0).Selected = True
                            strOptType = "U"
                        End If

                        datos.ShowMessage("Información guardada correctamente.", DatosEmpresa.Nombre)

                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgMail, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                    End If
                End If
            End Using
            ' This reload runs after either branch, even when validation failed and nothing was
            ' saved.
            ModuleGenerales.fnDatosEmpresaMail(DatosEmpresa.idEmpresa)
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub txtSMTPPort_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSMTPPort.KeyPress
        ' Passes each key press to SoloEnterosPositivos, which filters what can be typed into the
        ' port box.
        SoloEnterosPositivos(CType(sender, Telerik.WinControls.UI.RadTextBox), e)
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Dim cn As New SqlConnection(StringConection)

        Try
            Dim i As Integer = datos.DeleteItem(dgMail, hsFields, strTableName, cn, DatosEmpresa.Nombre)
            ' Create mode is restored only when DeleteItem returns 1 and the grid is left empty.
            ' And evaluates both sides.
            If i = 1 And dgMail.RowCount = 0 Then strOptType = String.Empty
        Finally
            If cn IsNot Nothing Then
                cn.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnMail_Click(sender As Object, e As EventArgs) Handles btnMail.Click
        ' Asks for the recipient of the test message, and DefaultResponse is read after the dialog
        ' closes.
        Dim aStr As New InputBoxExForm("Teclee email valido.", False, "Correo prueba", "", MessageBoxIcon.Information, Color.AliceBlue, Color.Red, Me.Font, 390, 390)
        aStr.ShowDialog()
        Dim resp As String = aStr.DefaultResponse
        aStr.Dispose()

        Cursor.Current = Cursors.WaitCursor
        If resp = "" Then
            datos.ShowErrorMessage("Teclee la dirección de correo del destinatario.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Try
            ' The configured address is the sender and the typed address is the recipient.
            Using msg As New MailMessage(txtDireccionCorreo.Text, resp)

            With msg
                .Subject = "Correo prueba"
                .IsBodyHtml = True
                .Body = "Este es un correo prueba enviado desde SYBERIA. No lo responda."
                .From = New MailAddress(txtDireccionCorreo.Text)
            End With
            Using client As New SmtpClient()
            client.Host = txtSMTPHost.Text
            ' The port text is converted implicitly, so non-numeric text throws
            ' InvalidCastException, which the second handler catches.
            client.Port = txtSMTPPort.Text
            ' SelectedValue is converted to Boolean, so the SSL combo must hold values that can
            ' become True or False.
            client.EnableSsl = cbSSL.SelectedValue
            client.UseDefaultCredentials = False
            client.Credentials = New System.Net.NetworkCredential(txtUsuario.Text, txtContrasena.Text)
            client.Send(msg)
            datos.ShowValidationMessage("Correo enviado con exito.", DatosEmpresa.Nombre)
            ' The form closes only after a successful send.
            Me.Close()
            End Using
            End Using
        Catch ex2 As SmtpException
            datos.ShowErrorMessage(ex2.Message, DatosEmpresa.Nombre)
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is InvalidCastException
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

End Class
