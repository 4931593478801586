' Edits the company's FTP settings (path, user, password) stored in the EmpresaFTP table. On load
' it maps text boxes to columns and runs the search to fill the grid. If exactly one row comes
' back, it copies that row into the controls and switches to update mode. Saving inserts when the
' mode flag is empty and updates when it is "U". Deleting the last row clears the flag, so the
' next save inserts again.
Imports ClassDatos
Imports System.Data.SqlClient

Public Class frmConfigurarFTP
    Inherits Telerik.WinControls.UI.ShapedForm

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keys are control names. Each value holds the column name followed by two code letters, which
    ''' the ClassDatos.datos helpers read.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Public Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnCerrar.Click

        Me.Close()
    End Sub
    Private Sub frmConfigurarMail_Load(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles MyBase.Load

        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        strTableName = "EmpresaFTP"

        ' Clearing first keeps a repeated Load from making Dictionary.Add throw on duplicate keys.
        hsFields.Clear()
        hsFields.Add("txtIdEmpresa", New String() {"idEmpresa", "K", "N"})
        hsFields.Add("txtRutaFTP", New String() {"RutaFTP", "M", "V"})
        hsFields.Add("txtUsuario", New String() {"Usuario", "M", "V"})
        hsFields.Add("txtContrasena", New String() {"Contrasena", "M", "V"})


        ' The click handler runs immediately, so the row count checked below already reflects this
        ' company's rows.
        btnBuscar.PerformClick()

        ' With zero or several rows nothing is loaded, the flag stays empty and the next save
        ' inserts.
        If dgFTP.RowCount = 1 Then
            dgFTP.Rows(0).Selected = True
            ClassDatos.datos.FillControlsOnSelectRow(dgFTP, hsFields, Me)
            strOptType = "U"
        Else
            strOptType = String.Empty
        End If

    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnBuscar.Click
        Using Conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim StrSQL As New System.Text.StringBuilder
                StrSQL.Append("SELECT * ")
                StrSQL.Append("FROM EmpresaFTP Where idEmpresa =")
                ' A non-numeric id makes CInt throw, and the error is shown by the catch below.
                ' Only a number ever reaches the SQL text.
                StrSQL.Append(CInt(txtidEmpresa.Text))

                dgFTP.DataSource = datos.LoadDataSet(StrSQL.ToString, Conn)

                StrSQL = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs even when the query fails, so the button never keeps the wait cursor.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
    Private Sub btnGuardar_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles btnGuardar.Click
        Try
            Using Conn As New SqlConnection(StringConection)

                ' An empty flag means no stored row has been selected yet, so the form data
                ' becomes a new row.
                If String.IsNullOrEmpty(strOptType) Then
                    Dim blnValid As Boolean = datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If blnValid Then
                        datos.CreateItem(hsFields, strTableName, Me, Conn)
                        ' Reloads the grid so it holds the new row; with exactly one row, later saves update it.
                        btnBuscar.PerformClick()
                        If dgFTP.RowCount = 1 Then
                            dgFTP.Rows(0).Selected = True
                            strOptType = "U"
                        End If
                        datos.ShowMessage("Información guardada correctamente.", DatosEmpresa.Nombre)
                    End If
                ElseIf strOptType = "U" Then
                    Dim blnValid As Boolean = datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If blnValid Then
                        datos.UpdateItem(dgFTP, hsFields, strTableName, Me, Conn, DatosEmpresa.Nombre)
                    End If
                End If
            End Using

            ' Runs after either branch, even when validation failed, using the company id once the
            ' connection is disposed.
            fnDatosEmpresaMail(CInt(DatosEmpresa.idEmpresa))

        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub txtSMTPPort_KeyPress(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Passes the sending text box and the key event to SoloEnterosPositivos.
        SoloEnterosPositivos(CType(sender, Telerik.WinControls.UI.RadTextBox), e)
    End Sub
    Private Sub btnEliminar_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                                  Handles btnEliminar.Click
        Using Conn As New SqlConnection(StringConection)
            Dim lngRecordDeleted As Integer = datos.DeleteItem(dgFTP, hsFields, strTableName, Conn, DatosEmpresa.Nombre)
            ' Insert mode returns only when one record was deleted and the grid is left empty.
            ' Otherwise the flag keeps its current value.
            If lngRecordDeleted = 1 And dgFTP.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
    End Sub

End Class
