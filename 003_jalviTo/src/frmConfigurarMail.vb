' Edits one company's outgoing-mail settings row in the EmpresaMail table and can send a test
' message with them. On load it maps each input control to a column in hsFields, runs the search
' button to fill dgMail and, when exactly one row comes back, copies it into the controls and
' switches strOptType to "U". Save inserts when strOptType is empty and updates when it is "U",
' both through shared helpers that read the same map, then calls fnDatosEmpresaMail. Delete clears
' the mode once the grid is empty, and the test button builds an SmtpClient straight from the
' current control values.
Imports System.Windows.Forms
Imports Telerik.WinControls.Primitives
Imports System.Drawing.Drawing2D
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos.datos
Imports System.Net.Mail
Imports System.Net

Public Class frmConfigurarMail

    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means Save inserts a new row, "U" means Save updates the selected grid row, and any
    ''' other value makes Save write nothing.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; each array holds the column name and two code letters that
    ''' ValidateInfo, CreateItem, UpdateItem and DeleteItem read, with "K" set only on idEmpresa,
    ''' the column commented as the primary key.
    ''' </summary>
    Protected hsFields As Dictionary(Of String, String()) = New Dictionary(Of String, String())

    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        'Change the border color of the shape
        Me.BorderColor = Color.Gray
        'Increase the border width
        Me.BorderWidth = 2
        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmConfigurarMail_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Filled first because btnBuscar_Click converts this text with CInt to build its query.
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        FillSiNo(cbSSL)
        strTableName = "EmpresaMail"
        ' Dictionary.Add throws on a duplicate key, so the map is emptied before it is rebuilt.
        Me.hsFields.Clear()
        ' Table EmpresaMail - Inicio
        ' idEmpresa (int [4], not null, primary key)
        hsFields.Add("txtIdEmpresa", New String() {"idEmpresa", "K", "N"})
        ' DireccionCorreo (varchar(50), not null)
        hsFields.Add("txtDireccionCorreo", New String() {"DireccionCorreo", "M", "V"})
        ' SMTPHost (varchar(50), not null)
        hsFields.Add("txtSMTPHost", New String() {"SMTPHost", "M", "V"})
        ' SMTPPort (varchar(50), not null)
        hsFields.Add("txtSMTPPort", New String() {"SMTPPort", "M", "V"})
        ' Usuario (varchar(50), not null)
        hsFields.Add("txtUsuario", New String() {"Usuario", "M", "V"})
        ' Contrasena (varchar(50), not null)
        hsFields.Add("txtContrasena", New String() {"Contrasena", "M", "V"})
        ' HabilitarSSL (varchar(50), not null)
        hsFields.Add("cbSSL", New String() {"HabilitarSSL", "M", "N"})
        ' Mensaje (varchar(50), not null)
        hsFields.Add("txtMensaje", New String() {"Mensaje", "", "V"})
        ' Table EmpresaMail - Final
        btnBuscar.PerformClick()
        ' Only a single returned row counts as an existing configuration; zero or several rows
        ' leave strOptType empty, so Save inserts.
        If (dgMail.RowCount = 1) Then
            dgMail.Rows.Item(0).Selected = True
            FillControlsOnSelectRow(Me.dgMail, Me.hsFields, Me)
            strOptType = "U"
        Else
            strOptType = String.Empty
        End If
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Using connWork As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim strBusca As New StringBuilder
                strBusca.Append("SELECT * ")
                strBusca.Append("FROM EmpresaMail Where idEmpresa =")
                ' The value is converted with CInt before being appended, so the query gets a
                ' number rather than raw text; non-numeric text throws and is reported by the
                ' Catch below.
                strBusca.Append(CInt(txtidEmpresa.Text))
                dgMail.DataSource = LoadDataSet(strBusca.ToString, connWork)
                strBusca = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success and on error, putting the button back to the hand cursor rather
                ' than the default one.
                btnBuscar.Cursor = Cursors.Hand
            End Try

        End Using
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using connWork As New SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        CreateItem(hsFields, strTableName, Me, connWork)
                        btnBuscar.PerformClick()
                        ' After an insert the grid is reloaded; one row puts the form in update
                        ' mode, so a second Save updates that row instead of inserting again.
                        If (dgMail.RowCount = 1) Then
                            dgMail.Rows.Item(0).Selected = True
                            strOptType = "U"
                        End If
                        ShowMessage("Información guardada correctamente.", DatosEmpresa.Nombre)
                    End If
                Else
                    If strOptType = "U" Then
                        If ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                            UpdateItem(dgMail, hsFields, strTableName, Me, connWork, DatosEmpresa.Nombre)
                        End If
                    End If
                End If
            End Using
            ' Runs after every path through the Using block, including when validation fails and
            ' nothing is written.
            fnDatosEmpresaMail(CInt(DatosEmpresa.idEmpresa))
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub txtSMTPPort_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSMTPPort.KeyPress
        ' Keeps the port box numeric because btnMail_Click converts it with CInt.
        SoloEnterosPositivos(CType(sender, RadTextBox), e)
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim connWork As New SqlConnection(StringConection)
        Dim resul As Integer
        Try
            resul = DeleteItem(dgMail, hsFields, strTableName, connWork, DatosEmpresa.Nombre)
            ' The mode goes back to insert only when the delete reports 1 and the reloaded grid
            ' has no rows left.
            If resul = 1 And dgMail.RowCount = 0 Then
                strOptType = String.Empty
            End If
        Finally
            If Not connWork Is Nothing Then
                connWork.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMail.Click
        Dim email As String
        Dim dialog As InputBoxExForm = New InputBoxExForm("Teclee email valido.", False, "Correo prueba", "", MessageBoxIcon.Asterisk, Color.AliceBlue, Color.Red, Me.Font, 390, 390)
        dialog.ShowDialog()
        ' The typed address is read after the dialog closes; an empty response leads to the error
        ' message below.
        email = dialog.DefaultResponse
        dialog.Dispose()
        Cursor.Current = Cursors.WaitCursor
        If email = "" Then
            ShowErrorMessage("Teclee la dirección de correo del destinatario.", DatosEmpresa.Nombre)
        Else
            Try
                Try
                    ' The recipient string is passed whole to the MailMessage constructor.
                    Using Mensaje As New Mail.MailMessage(txtDireccionCorreo.Text, email) 'separar con coma(,) si varios correos.
                    With Mensaje
                        .Subject = "Correo prueba"
                        .IsBodyHtml = True
                        .Body = "Este es un correo prueba enviado desde SYBERIA. No lo responda."
                        .From = New Mail.MailAddress(txtDireccionCorreo.Text)
                    End With

                    Using Smtp As New Mail.SmtpClient
                    With Smtp
                        .Host = txtSMTPHost.Text
                        .Port = CInt(txtSMTPPort.Text)
                        ' The SSL flag comes from the combo filled by FillSiNo and is converted
                        ' with CBool.
                        .EnableSsl = CBool(cbSSL.SelectedValue)
                        .UseDefaultCredentials = False
                        ' Credenciales para cuentas que utilizan smtp autenticado
                        .Credentials = New Net.NetworkCredential(txtUsuario.Text, txtContrasena.Text)
                        .Send(Mensaje)
                        ShowValidationMessage("Correo enviado con exito.", DatosEmpresa.Nombre)
                        ' The form closes only after Send returns; any exception skips this line
                        ' and leaves the form open with its values.
                        Me.Close()
                    End With
                    End Using
                    End Using
                Catch ex As System.Net.Mail.SmtpException
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Catch ex As Exception
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                End Try
            Finally
                ' Puts the cursor back after both a successful send and a caught failure.
                Cursor.Current = Cursors.Default
            End Try
        End If
    End Sub
End Class
