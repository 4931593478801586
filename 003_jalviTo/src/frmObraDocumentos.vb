Imports Telerik.WinControls.UI
Imports System.Drawing
Imports System.Data.SqlClient
Imports ClassDatos
Imports jalviTo.ModuleGenerales

Public Class frmObraDocumentos
    Dim ld_idObra As Integer
    Dim ld_Descipcion As String
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    Protected hsFields As New Dictionary(Of String, String())

    Sub New(ByVal idObra As Integer, ByVal Descipcion As String)
        InitializeComponent()
        ld_idObra = idObra
        ld_Descipcion = Descipcion
    End Sub


    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmObraDocumentos_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblDescripción.Text = "Documentos de la obra: " & ld_Descipcion
        txtidObra.Text = ld_idObra

        FillObraTipoDocumento(cbObraTipoDocumento)
        FillObraTipoOtroDocumento(cbObraTipoOtroDocumento)
        FillSiNo(cbRevisado)

        strTableName = "ObraDocumentos"

        hsFields.Add("txtidObraDocumento", {"idObraDocumento", "KA", "V"})
        hsFields.Add("txtidObra", {"idObra", "M", "V"})
        hsFields.Add("cbObraTipoDocumento", {"idObraTipoDocumento", "M", "V"})
        hsFields.Add("cbObraTipoOtroDocumento", {"idObraTipoOtroDocumento", "M", "V"})
        hsFields.Add("cbRevisado", {"idRevisado", "M", "V"})
        hsFields.Add("txtDescripcion", {"Descripcion", "M", "V"})
        hsFields.Add("txtRutaDocumento", {"RutaDocumento", "M", "V"})
        hsFields.Add("txtRuta", {"Ruta", "M", "V"})

        btnBuscar.PerformClick()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgObraDocumento, hsFields, Me)
        strOptType = String.Empty
        lblDescripción.Text = "Documentos de la obra: " & ld_Descipcion
        txtidObra.Text = ld_idObra

    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using Conn As New SqlClient.SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    Dim ls_Validacion As Boolean = datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If ls_Validacion = True Then
                        txtidObraDocumento.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, Conn)
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then
                    Dim ls_Validacion As Boolean
                    ls_Validacion = datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre)
                    If ls_Validacion = True Then
                        datos.UpdateItem(dgObraDocumento, hsFields, strTableName, Me, Conn, DatosEmpresa.Nombre)
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                    strOptType = String.Empty
                End If
            End Using
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgObraDocumento_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgObraDocumento.CellClick
        Try
            If dgObraDocumento.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"

            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgObraDocumento_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgObraDocumento.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Dim ll_KeyValue As Integer = e.KeyValue
                If ll_KeyValue = Keys.Up Or ll_KeyValue = Keys.Down Or ll_KeyValue = Keys.Enter Or ll_KeyValue = Keys.PageUp Or ll_KeyValue = Keys.PageDown Then
                    datos.FillControlsOnSelectRow(sender, hsFields, Me)
                    strOptType = "U"
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using Conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim ls_SqlQuery As System.Text.StringBuilder = New System.Text.StringBuilder

                ls_SqlQuery.Append("SELECT idObraDocumento,idObra, isnull(OD.idObraTipoDocumento,0) as idObraTipoDocumento,isnull(OD.idObraTipoOtroDocumento,0) as idObraTipoOtroDocumento, isnull(ObraTipoDocumento,'') as ObraTipoDocumento, isnull(ObraTipoOtroDocumento,'') as ObraTipoOtroDocumento, ")
                ls_SqlQuery.Append("Descripcion, isnull(RutaDocumento,'') as RutaDocumento, isnull(Ruta,'') as Ruta, isNull(idRevisado,0) as idRevisado, ")
                ls_SqlQuery.Append("CASE  isNull(idRevisado,0) WHEN 0 THEN 'No' ELSE 'Si' END as Revisado ")
                ls_SqlQuery.Append("FROM ObraDocumentos OD ")
                ls_SqlQuery.Append("LEFT OUTER JOIN ObraTipoDocumento OTD On OTD.idObraTipoDocumento = OD.idObraTipoDocumento ")
                ls_SqlQuery.Append("LEFT OUTER JOIN ObraTipoOtroDocumento OTOD On OTOD.idObraTipoOtroDocumento = OD.idObraTipoOtroDocumento ")


                ls_SqlQuery.Append("WHERE idObra =  ").Append(txtidObra.Text)

                If txtDescripcion.Text.Trim.Length > 0 Then
                    ls_SqlQuery.Append(" AND Descripcion like '%").Append(txtDescripcion.Text.Trim.Replace("'", "''")).Append("%' ")
                End If

                If cbObraTipoDocumento.SelectedIndex > 0 Then
                    ls_SqlQuery.Append(" AND OD.idObraTipoDocumento = ").Append(cbObraTipoDocumento.SelectedValue)
                End If

                If cbObraTipoOtroDocumento.SelectedIndex > 0 Then
                    ls_SqlQuery.Append(" AND OD.idObraTipoOtroDocumento = ").Append(cbObraTipoOtroDocumento.SelectedValue)
                End If

                ls_SqlQuery.Append(" ORDER BY idObraDocumento")

                dgObraDocumento.DataSource = datos.LoadDataSet(ls_SqlQuery.ToString, Conn)

                dgObraDocumento.Columns("ObraTipoDocumento").HeaderText = "Tipo"
                dgObraDocumento.Columns("ObraTipoOtroDocumento").HeaderText = "Otro"
                dgObraDocumento.Columns("Descripcion").HeaderText = "Observaciones"


                dgObraDocumento.Columns("idObraDocumento").Visible = False
                dgObraDocumento.Columns("idObra").Visible = False
                dgObraDocumento.Columns("idObraTipoDocumento").Visible = False
                dgObraDocumento.Columns("idObraTipoOtroDocumento").Visible = False
                dgObraDocumento.Columns("idRevisado").Visible = False
                dgObraDocumento.Columns("Descripcion").Width = 350
                dgObraDocumento.Columns("RutaDocumento").Width = 500
                dgObraDocumento.Columns("Ruta").Width = 500

                dgObraDocumento.ClearSelection()
                ls_SqlQuery = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnRutaArchivos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRutaArchivos.Click
        Dim ofdArchivos As New OpenFileDialog
        With ofdArchivos
            .Title = "Seleccionar archivos"
            .Filter = "Todos los archivos(*.*)|*.*"
            .Multiselect = False
            .InitialDirectory = My.Computer.FileSystem.CurrentDirectory
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtRutaDocumento.Text = .FileName
            End If
        End With
    End Sub

    Private Sub dgObraDocumento_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgObraDocumento.CellContentClick
        If dgObraDocumento.Columns(e.ColumnIndex).Name = "RutaDocumento" Then
            Try
                Dim ls_url As String
                Dim li_Row As Integer = e.RowIndex
                If li_Row >= 0 Then
                    ls_url = sender.Rows(li_Row).Cells("RutaDocumento").Value
                    System.Diagnostics.Process.Start(ls_url)
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Seleccione documento.", DatosEmpresa.Nombre)
            End Try
        End If

        If dgObraDocumento.Columns(e.ColumnIndex).Name = "Ruta" Then
            Try
                Dim ls_url As String
                Dim li_Row As Integer = e.RowIndex
                If li_Row >= 0 Then
                    ls_url = sender.Rows(li_Row).Cells("Ruta").Value
                    System.Diagnostics.Process.Start(ls_url)
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Seleccione documento.", DatosEmpresa.Nombre)
            End Try
        End If
    End Sub

    Private Sub RadButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click
        Dim frmObraTipoDocumento As New frmObraTipoDocumento
        frmObraTipoDocumento.StartPosition = FormStartPosition.CenterScreen
        frmObraTipoDocumento.ShowDialog()

        FillObraTipoDocumento(cbObraTipoDocumento)
        cbObraTipoDocumento.SelectedIndex = cbObraTipoDocumento.Items.Count - 1
    End Sub

    Private Sub dgObraDocumento_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgObraDocumento.CellFormatting
        Dim dataGridView1 As DataGridView = dgObraDocumento
        Dim row As DataGridViewRow = dataGridView1.Rows(e.RowIndex)

        Dim dataGridViewRow1 As String = CType(row.Cells("idRevisado").Value, String)

        If dataGridViewRow1 <> "0" Then
            row.DefaultCellStyle.BackColor = Color.LightGreen

        End If
    End Sub

    Private Sub RadButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton2.Click
        Dim frm As New frmObraTipoOtroDocumento
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()

        FillObraTipoOtroDocumento(cbObraTipoOtroDocumento)
        cbObraTipoOtroDocumento.SelectedIndex = cbObraTipoOtroDocumento.Items.Count - 1
    End Sub

    Private Sub btnRuta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRuta.Click
        Try
            Dim ls_FolderBrowserDialog1 As FolderBrowserDialog = FolderBrowserDialog1
            Dim ls_result As DialogResult
            With ls_FolderBrowserDialog1
                .Reset()
                .Description = " Seleccionar carpeta  "
                .ShowNewFolderButton = True
                .SelectedPath = txtRuta.Text

                ls_result = .ShowDialog

                If ls_result = Windows.Forms.DialogResult.OK Then
                    txtRuta.Text = .SelectedPath & "\"
                End If

                .Dispose()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click

        Using Conn As New SqlClient.SqlConnection(StringConection)
            Dim li_Valid As Integer = DeleteItemObra(dgObraDocumento, hsFields, strTableName, Conn, ModuleGenerales.DatosEmpresa.Nombre)
            If li_Valid = 1 And dgObraDocumento.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
    End Sub

    Private Function DeleteItemObra(ByVal dgData As DataGridView, ByVal fields As Dictionary(Of String, String()), ByVal strTableName As String, Conn As SqlConnection, ByVal Empresa As String) As Integer
        Try
            If dgData.RowCount > 0 Then
                If dgData.CurrentCell.Selected Then
                    Dim resp As MsgBoxResult = MsgBox("Está seguro de eliminar este registro?", MsgBoxStyle.YesNo, "Eliminar")
                    If resp.Equals(MsgBoxResult.Yes) Then
                        Dim clave As String = String.Empty
                        Dim value As String() = Nothing
                        Dim ls_Sql As New System.Text.StringBuilder("DELETE FROM ")
                        Dim ls_SqlUpd As New System.Text.StringBuilder
                        Dim ls_Where As New System.Text.StringBuilder
                        ls_Sql.Append(strTableName).Append(" WHERE ")
                        Dim index As Integer = dgData.CurrentCell.RowIndex
                        For Each key As String In fields.Keys
                            value = fields(key)
                            clave = dgData.Rows(index).Cells(value(0)).Value.ToString.Replace("'", "''")
                            If value(1).Equals("K") Or value(1).Equals("KA") Then
                                ls_Where.Append(value(0)).Append(" = ")
                                If value(2).ToUpper = "V" Or value(2).ToUpper = "D" Then
                                    ls_Where.Append("'").Append(clave).Append("'")
                                ElseIf value(2).ToUpper.Equals("N") Or value(2).ToUpper.Equals("NC") Then
                                    ls_Where.Append(clave)
                                End If
                                ls_Where.Append(" AND ")
                            ElseIf value(1).Equals("A") Then
                                If value(2).ToUpper = "V" Then
                                    ls_SqlUpd.Append(value(0)).Append(" = '")
                                    ls_SqlUpd.Append(clave).Append("' ")
                                End If
                            End If
                        Next
                        ls_Where.Replace(" AND ", "", ls_Where.Length - 5, 5)
                        If ls_SqlUpd.Length > 0 Then
                            ls_SqlUpd.Insert(0, "UPDATE " & strTableName & " SET ")
                            ls_SqlUpd.Append(" WHERE ").Append(ls_Where).Append(";")
                            ls_Sql.Insert(0, ls_SqlUpd)
                        End If
                        ls_Sql.Append(ls_Where)
                        SqlHelper.ExecuteNonQuery(Conn, CommandType.Text, ls_Sql.ToString)
                        dgData.Rows.Remove(dgData.CurrentRow)
                        If dgData.RowCount > 0 Then
                            dgData.CurrentRow.Selected = True
                        End If
                        Return 1
                    End If
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, Empresa)
            Return 0
        End Try
    End Function
End Class
