Imports System.Data.SqlClient

''' <summary>
''' Edits the signed-in company's row of Empresa: the Load maps each field to its column, as
''' frmAgregarEmpresa does, and loads the row into dgEmisor and the fields; Guardar updates the
''' changed columns, the registration numbers and the logo, then reloads the session's company.
''' </summary>
Partial Public Class frmDatosGeneralesEmpresa

    Public HuboCambios As Boolean

    Private Sub frmDatosGeneralesEmpresa_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargando = True
        FillSiNo(cbesGas)
        FillSiNo(cbesEscuela)
        FillSiNo(cbEsPuntoVenta)
        FillPais(cbPais)
        FillRegimenFiscal(cbRegimenFiscal)

        strTableName = "Empresa"
        hsFields.Clear()
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "KA", "N"})
        For Each campo As String In {"Nombre", "RFC", "Calle", "NumeroExterior", "Colonia", "Localidad", "Municipio", "Estado", "Pais", "CodigoPostal", "RutaArchivos", "RegimenFiscal", "Alias"}
            hsFields.Add("txt" & campo, New String() {campo, "M", "V"})
        Next
        For Each campo As String In {"Logo", "NumeroInterior", "Referencia", "RepresentanteLegal", "Telefonos", "PaginaWeb", "Leyenda", "LeyendaCotizacion", "CuentaContablePoliza", "NombreCuentaContable", "RutaArchivosNomina", "RegistroPatronal", "CURP", "Banco", "CuentaBanco", "CLABEBanco", "ClaveRegimenFiscal", "ClaveEstado", "ClavePais"}
            hsFields.Add("txt" & campo, New String() {campo, "", "V"})
        Next
        hsFields.Add("txtEmail", New String() {"eMail", "", "V"})
        hsFields.Add("cbesGas", New String() {"esGas", "", "V"})
        hsFields.Add("cbesEscuela", New String() {"esEscuela", "", "V"})
        hsFields.Add("cbEsPuntoVenta", New String() {"EsPuntoVenta", "", "V"})

        btnBuscar.PerformClick()
        If dgEmisor.RowCount > 0 Then
            dgEmisor.CurrentCell = dgEmisor.Rows(0).Cells("idEmpresa")
            FillControlsOnSelectRow(dgEmisor, hsFields, Me)
            cbPais.SelectedValue = txtClavePais.Text
            FillEstados(cbEstado, txtClavePais.Text)
            cbEstado.SelectedValue = txtClaveEstado.Text
            cbRegimenFiscal.SelectedValue = txtClaveRegimenFiscal.Text
            txtidSYBERIA.Text = DatosEmpresa.idSYBERIA
            strOptType = "U"
        End If
        dgRegistroPatronal.Rows.Clear()
        LlenarGridRegistroPatronal()

        ' A company with no logo stored has the box checked, which leaves the logo button off.
        Dim logo As Byte() = ExtraerLogo(CInt(Val(txtidEmpresa.Text)))
        chkLogo.Checked = logo Is Nothing
        If Not chkLogo.Checked Then PictureLogo.Image = Image.FromStream(New IO.MemoryStream(logo))
        btnOpenLogo.Enabled = Not chkLogo.Checked
        btnPagoServicios.Visible = ContaConfiguracion.PagoServicios = "1"
        txtRFC_Leave(txtRFC, EventArgs.Empty)
        cargando = False
        HuboCambios = False
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                ' The flags are read as 0 when empty, so their lists always hold a value.
                Dim columnas As String = String.Join(",", hsFields.Values.Select(Function(c) If({"esGas", "esEscuela", "EsPuntoVenta"}.Contains(c(0)), "ISNULL(" & c(0) & ",0) AS " & c(0), c(0))))
                dgEmisor.DataSource = datos.LoadDataSet("SELECT " & columnas & " FROM Empresa WHERE idEmpresa = @idEmpresa",
                                                  {New SqlParameter("@idEmpresa", CInt(DatosEmpresa.idEmpresa))}, conn)
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If strOptType <> "U" OrElse Not ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then Exit Sub
        Try
            Using conn As New SqlConnection(StringConection)
                UpdateItem(dgEmisor, hsFields, strTableName, Me, conn, DatosEmpresa.Nombre)
                Dim idEmpresa As Integer = CInt(txtidEmpresa.Text)
                ' The registration numbers are saved as the grid lists them.
                conn.Open()
                Using cmd As New SqlCommand("DELETE FROM EmpresaRegistroPatronal WHERE idEmpresa = @idEmpresa", conn)
                    cmd.Parameters.AddWithValue("@idEmpresa", idEmpresa)
                    cmd.ExecuteNonQuery()
                End Using
                For Each fila As DataGridViewRow In dgRegistroPatronal.Rows
                    Using cmd As New SqlCommand("INSERT INTO EmpresaRegistroPatronal (RegistroPatronal, Descripcion, idEmpresa) VALUES (@RegistroPatronal, @Descripcion, @idEmpresa)", conn)
                        cmd.Parameters.AddWithValue("@RegistroPatronal", CStr(fila.Cells(0).Value))
                        cmd.Parameters.AddWithValue("@Descripcion", CStr(fila.Cells(1).Value))
                        cmd.Parameters.AddWithValue("@idEmpresa", idEmpresa)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                Using cmd As New SqlCommand("UPDATE Empresa SET LogoTipo = @Imagen WHERE idEmpresa = @idEmpresa", conn)
                    Dim imagen As Object = DBNull.Value
                    If Not chkLogo.Checked AndAlso PictureLogo.Image IsNot Nothing Then
                        Using ms As New IO.MemoryStream
                            PictureLogo.Image.Save(ms, Imaging.ImageFormat.Png)
                            imagen = ms.ToArray
                        End Using
                    End If
                    cmd.Parameters.Add(New SqlParameter("@Imagen", SqlDbType.Image)).Value = imagen
                    cmd.Parameters.AddWithValue("@idEmpresa", idEmpresa)
                    cmd.ExecuteNonQuery()
                End Using
                fnDatosEmpresa(idEmpresa)
            End Using
            HuboCambios = False
        Catch ex As Exception
            ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Esc also lands here because btnCerrar is the CancelButton.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub opHuboCambios(sender As Object, e As EventArgs) Handles txtCalle.TextChanged, txtCodigoPostal.TextChanged, txtColonia.TextChanged, txtEmail.TextChanged, txtEstado.TextChanged, txtLocalidad.TextChanged, txtLogo.TextChanged, txtMunicipio.TextChanged, txtNombre.TextChanged, txtNumeroExterior.TextChanged, txtNumeroInterior.TextChanged, txtPaginaWeb.TextChanged, txtPais.TextChanged, txtRFC.TextChanged, txtReferencia.TextChanged, txtRepresentanteLegal.TextChanged, txtTelefonos.TextChanged
        HuboCambios = True
    End Sub

    Private Sub btnExpedicion_Click(sender As Object, e As EventArgs) Handles btnExpedicion.Click
        Dim frmL As New frmEmpresaExpedicion
        frmL.StartPosition = FormStartPosition.CenterScreen
        frmL.ShowDialog()
    End Sub

    Private Sub btnImpuestos_Click(sender As Object, e As EventArgs) Handles btnImpuestos.Click
        Dim frmL As New frmEmpresaImpuestos
        frmL.StartPosition = FormStartPosition.CenterScreen
        frmL.ShowDialog()
    End Sub

    Private Sub btnConfigurarMail_Click(sender As Object, e As EventArgs) Handles btnConfigurarMail.Click
        Dim frmL As New frmConfigurarMail
        frmL.StartPosition = FormStartPosition.CenterScreen
        frmL.ShowDialog()
    End Sub

    Private Sub btnOpenLogo_Click(sender As Object, e As EventArgs) Handles btnOpenLogo.Click
        OpenFileDialog1.Filter = "Todos los Archivos|*.*|JPEGs|*.jpg|GIFs|*.gif|Bitmaps|*.bmp"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim oldImage As Image = PictureLogo.Image
            PictureLogo.Image = Image.FromFile(OpenFileDialog1.FileName)
            If oldImage IsNot Nothing Then oldImage.Dispose()
            PictureLogo.SizeMode = PictureBoxSizeMode.StretchImage
            txtLogo.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub chkLogo_CheckedChanged(sender As Object, e As EventArgs) Handles chkLogo.CheckedChanged
        ' Checking the box drops the logo; it is cleared in Empresa on the next save.
        If cargando Then Exit Sub
        If chkLogo.Checked Then
            If PictureLogo.Image IsNot Nothing Then PictureLogo.Image.Dispose()
            PictureLogo.Image = Nothing
            txtLogo.Text = ""
        End If
        btnOpenLogo.Enabled = Not chkLogo.Checked
    End Sub

    ''' <summary>
    ''' The company's stored logo (Empresa.LogoTipo), or Nothing when it has none.
    ''' </summary>
    Private Function ExtraerLogo(ByVal pidEmpresa As Integer) As Byte()
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT LogoTipo FROM Empresa WHERE idEmpresa = @idEmpresa", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", pidEmpresa)
                cn.Open()
                Return TryCast(cmd.ExecuteScalar(), Byte())
            End Using
        End Using
    End Function

End Class
