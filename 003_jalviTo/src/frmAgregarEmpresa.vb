' Registers a company record. On load it maps each input control to an Empresa column with two
' flag strings. On save, that map goes to the ClassDatos.datos helpers, which validate the
' controls and then insert or update the row. When a save creates a record with blank output
' folders, it first builds default folders from the application path and the RFC. The logo helpers
' each open their own SqlConnection to read, write or clear the LogoTipo column for a given
' idEmpresa.
Imports System.Data.SqlClient
Imports System.IO
Public Class frmAgregarEmpresa
    ''' <summary>
    ''' Set to "Empresa" in Load and passed as the target table to CreateItem and UpdateItem.
    ''' </summary>
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' An empty value makes the save button create a record, and "U" makes it update one. Any other
    ''' value makes the save button do nothing.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' The key is a control name on this form, and the value is {column name, flag, flag}.
    ''' ValidateInfo, CreateItem and UpdateItem take this map.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()
        ' The rounded shape and border are set before InitializeComponent builds the controls.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmAgregarEmpresa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' When esDEMO is anything but "NO", Load leaves hsFields empty and strTableName blank.
        ' Later saves then pass an empty field map.
        If DatosEmpresa.esDEMO <> "NO" Then
            Exit Sub
        End If
        txtidEmpresa.Text = ""

        ' The combos are filled before mapping, so the cbPAC value set at the end of Load has
        ' items to match.
        FillSiNo(cbesGas)
        FillPAC(cbPAC)

        strTableName = "Empresa"
        ' Dictionary.Add throws on a repeated key, so clearing first lets this block run again
        ' without failing.
        hsFields.Clear()
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "KA", "V"})
        hsFields.Add("txtNombre", New String() {"Nombre", "M", "V"})
        hsFields.Add("txtLogo", New String() {"Logo", "", "V"})
        hsFields.Add("txtRFC", New String() {"RFC", "M", "V"})
        hsFields.Add("txtCalle", New String() {"Calle", "M", "V"})
        hsFields.Add("txtNumeroExterior", New String() {"NumeroExterior", "M", "V"})
        hsFields.Add("txtNumeroInterior", New String() {"NumeroInterior", "", "V"})
        hsFields.Add("txtColonia", New String() {"Colonia", "M", "V"})
        hsFields.Add("txtLocalidad", New String() {"Localidad", "M", "V"})
        hsFields.Add("txtReferencia", New String() {"Referencia", "", "V"})
        hsFields.Add("txtMunicipio", New String() {"Municipio", "M", "V"})
        hsFields.Add("txtEstado", New String() {"Estado", "M", "V"})
        hsFields.Add("txtPais", New String() {"Pais", "M", "V"})
        hsFields.Add("txtCodigoPostal", New String() {"CodigoPostal", "M", "V"})
        hsFields.Add("txtRepresentanteLegal", New String() {"RepresentanteLegal", "", "V"})
        hsFields.Add("txtTelefonos", New String() {"Telefonos", "", "V"})
        hsFields.Add("txteMail", New String() {"eMail", "", "V"})
        hsFields.Add("txtPaginaWeb", New String() {"PaginaWeb", "", "V"})
        hsFields.Add("txtLeyenda", New String() {"Leyenda", "", "V"})
        hsFields.Add("cbesGas", New String() {"esGas", "", "V"})
        hsFields.Add("txtCuentaContablePoliza", New String() {"CuentaContablePoliza", "", "V"})
        hsFields.Add("txtNombreCuentaContable", New String() {"NombreCuentaContable", "", "V"})
        hsFields.Add("txtRutaArchivos", New String() {"RutaArchivos", "M", "V"})
        hsFields.Add("txtRutaArchivosNomina", New String() {"RutaArchivosNomina", "", "V"})
        hsFields.Add("txtRegimenFiscal", New String() {"RegimenFiscal", "M", "V"})
        hsFields.Add("txtAlias", New String() {"Alias", "M", "V"})
        hsFields.Add("cbPAC", New String() {"idPAC", "M", "V"})
        ''Nuevos Campos Nomina
        hsFields.Add("txtRegistroPatronal", New String() {"RegistroPatronal", "", "V"})
        hsFields.Add("txtCURP", New String() {"CURP", "", "V"})
        hsFields.Add("txtBanco", New String() {"Banco", "", "V"})
        hsFields.Add("txtCuentaBanco", New String() {"CuentaBanco", "", "V"})
        hsFields.Add("txtCLABEBanco", New String() {"CLABEBanco", "", "V"})

        ' Preselects the PAC item whose bound value is 2. This only takes effect if FillPAC has
        ' supplied items with values.
        cbPAC.SelectedValue = 2

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' A new connection is created for each click and disposed in Finally on every path,
        ' including validation failure.
        Dim cnSQL As New SqlConnection(StringConection)
        Try
            If String.IsNullOrEmpty(strOptType) Then
                ' Validation runs before any folder is created, so invalid input leaves the disk
                ' untouched.
                If ClassDatos.datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                    ' A blank path gets a per-RFC default. For example, RutaAplicacion "C:\App\"
                    ' and RFC "ABC123" give "C:\App\ArchivosXML\ABC123\". The strings are joined
                    ' directly, so RutaAplicacion must end with a backslash.
                    If txtRutaArchivos.Text = "" Then
                        If Not System.IO.Directory.Exists(RutaAplicacion & "ArchivosXML\" & txtRFC.Text & "\") Then
                            IO.Directory.CreateDirectory(RutaAplicacion & "ArchivosXML\" & txtRFC.Text & "\")
                        End If
                        ' The text box is filled before CreateItem, which reads control values
                        ' through hsFields, so the default path is what gets stored.
                        txtRutaArchivos.Text = RutaAplicacion & "ArchivosXML\" & txtRFC.Text & "\"
                    End If

                    ' Same rule as above for the payroll folder, under ArchivosXMLNomina.
                    If txtRutaArchivosNomina.Text = "" Then
                        If Not System.IO.Directory.Exists(RutaAplicacion & "ArchivosXMLNomina\" & txtRFC.Text & "\") Then
                            IO.Directory.CreateDirectory(RutaAplicacion & "ArchivosXMLNomina\" & txtRFC.Text & "\")
                        End If
                        txtRutaArchivosNomina.Text = RutaAplicacion & "ArchivosXMLNomina\" & txtRFC.Text & "\"
                    End If

                    ' The form closes only after CreateItem returns. If it throws, the Catch shows
                    ' the error and the form stays open with the user's input intact.
                    ClassDatos.datos.CreateItem(hsFields, strTableName, Me, cnSQL)
                    ClassDatos.datos.ShowMessage("Información guardada correctamente.", DatosEmpresa.Nombre)
                    Me.Close()
                End If
            Else
                ' The update path creates no folders and leaves the form open after saving.
                If strOptType = "U" Then
                    If ClassDatos.datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ClassDatos.datos.UpdateItem(dgEmisor, hsFields, strTableName, Me, cnSQL, DatosEmpresa.Nombre)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors from validation, folder creation or the database all end up here as one
            ' message.
            ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            If Not cnSQL Is Nothing Then cnSQL.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' A form shown with ShowDialog is not disposed when it closes, so it is disposed explicitly
    ''' afterwards.
    ''' </summary>
    Private Sub btnExpedicion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpedicion.Click
        Dim frmL As New frmEmpresaExpedicion
        frmL.StartPosition = FormStartPosition.CenterScreen
        frmL.ShowDialog()
        frmL.Dispose()
        frmL = Nothing
    End Sub

    Private Sub btnImpuestos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImpuestos.Click
        Dim frmL As New frmEmpresaImpuestos
        frmL.StartPosition = FormStartPosition.CenterScreen
        frmL.ShowDialog()
        frmL.Dispose()
        frmL = Nothing
    End Sub

    Private Sub btnOpenLogo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenLogo.Click
        Dim dlg As OpenFileDialog
        ' dlg is just another reference to OpenFileDialog1, so the settings below apply to the
        ' dialog shown next.
        dlg = OpenFileDialog1
        dlg.Filter = "Todos los Archivos|*.*|JPEGs|*.jpg|GIFs|*.gif|Bitmaps|*.bmp"
        ' FilterIndex is 1-based, so 2 preselects the JPEGs filter.
        dlg.FilterIndex = 2
        dlg.FileName = ""

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            With PictureLogo
                ' The old image is disposed only after the new one is assigned, so the PictureBox
                ' never holds a disposed image. Image.FromFile keeps its file locked until
                ' disposed, so this also releases the previous file.
                Dim oldImage As Image = .Image
                .Image = Image.FromFile(OpenFileDialog1.FileName)
                If oldImage IsNot Nothing Then oldImage.Dispose()
                txtLogo.Text = OpenFileDialog1.FileName
                .SizeMode = PictureBoxSizeMode.StretchImage
                .BorderStyle = BorderStyle.Fixed3D
            End With
        End If
    End Sub
    ''' <summary>
    ''' Writes the given bytes into LogoTipo for one company. There is no Catch, so database errors
    ''' go to the caller, while Finally still disposes the connection.
    ''' </summary>
    Private Sub ActualizaLogo(ByVal pidEMpresa As Integer, ByVal Image() As Byte)
        Dim sSQL As String
        Dim cnSQL As New SqlConnection(StringConection)
        Try
            sSQL = "Update Empresa set LogoTipo = @Imagen Where idEmpresa = @idEmpresa"
            Using Sqlcomm As New SqlCommand(sSQL, cnSQL)
                Sqlcomm.Parameters.Add(New SqlParameter("@Imagen", SqlDbType.Image)).Value = Image
                Sqlcomm.Parameters.Add(New SqlParameter("@idEmpresa", SqlDbType.Int)).Value = pidEMpresa
                cnSQL.Open()
                Sqlcomm.ExecuteNonQuery()
            End Using
            cnSQL.Close()
        Finally
            If Not cnSQL Is Nothing Then cnSQL.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sets LogoTipo to NULL for the given id, with the same connection handling as ActualizaLogo.
    ''' </summary>
    Private Sub LimpiaLogo(ByVal pidEMpresa As Integer)
        Dim sSQL As String
        Dim cnSQL As New SqlConnection(StringConection)
        Try
            sSQL = "Update Empresa set LogoTipo = Null Where idEmpresa = @idEmpresa"
            Using Sqlcomm As New SqlCommand(sSQL, cnSQL)
                Sqlcomm.Parameters.Add(New SqlParameter("@idEmpresa", SqlDbType.Int)).Value = pidEMpresa
                cnSQL.Open()
                Sqlcomm.ExecuteNonQuery()
            End Using
            cnSQL.Close()
        Finally
            If Not cnSQL Is Nothing Then cnSQL.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' ISNULL turns a missing logo into the single byte 0x01, so a one-byte array means no logo was
    ''' stored. If no row matches the id, ExecuteScalar returns Nothing and so does this function.
    ''' </summary>
    Public Function ExtraerLogo(ByVal pidEMpresa As Integer) As Byte()
        Dim Imagen() As Byte
        Dim cnSQL As New SqlConnection(StringConection)
        Try
            Dim sSQL As String = "Select isnull(LogoTipo,(0x01)) From Empresa Where idEmpresa = @idEmpresa"
            Using slqcmd As New SqlCommand(sSQL, cnSQL)
                slqcmd.Parameters.Add(New SqlParameter("@idEmpresa", SqlDbType.Int)).Value = pidEMpresa
                cnSQL.Open()
                ' ExecuteScalar returns Object, and it is cast to Byte() implicitly here. This
                ' depends on the column being binary.
                Imagen = slqcmd.ExecuteScalar
                cnSQL.Close()
            End Using
        Finally
            If Not cnSQL Is Nothing Then cnSQL.Dispose()
        End Try
        Return Imagen
    End Function

    Private Sub chkLogo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLogo.CheckedChanged
        ' Checking the box discards the shown image and its path. Unchecking only re-enables the
        ' browse button and does not restore the previous logo.
        If chkLogo.Checked Then
            If PictureLogo.Image IsNot Nothing Then PictureLogo.Image.Dispose()
            PictureLogo.Image = Nothing
            txtLogo.Text = ""
        End If
        btnOpenLogo.Enabled = Not chkLogo.Checked
    End Sub

    Private Sub btnConfigurarMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfigurarMail.Click
        Dim frmL As New frmConfigurarMail
        frmL.StartPosition = FormStartPosition.CenterScreen
        frmL.ShowDialog()
        frmL.Dispose()
        frmL = Nothing
        ' Forces a garbage collection after the mail settings dialog has been disposed.
        GC.Collect()
    End Sub

    Private Sub btnRutaArchivos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRutaArchivos.Click
        Dim RetVal As DialogResult
        Try
            With FolderBrowserDialog1
                ' The dialog is shared with the payroll folder button, so Reset clears any state
                ' left from the previous use.
                .Reset()
                .Description = " Seleccionar carpeta  "
                .ShowNewFolderButton = True

                If String.IsNullOrEmpty(txtRutaArchivos.Text) Then
                    ' When the box is blank, browsing starts at the global RutaArchivos path.
                    .SelectedPath = RutaArchivos
                Else
                    .SelectedPath = txtRutaArchivos.Text
                End If

                RetVal = .ShowDialog
                ' A trailing backslash is added so user-picked paths match the format of the
                ' default paths built on save.
                If RetVal = DialogResult.OK Then txtRutaArchivos.Text = .SelectedPath & "\"
                .Dispose()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub frmDatosGeneralesEmpresa_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            ' Ctrl+T toggles whether the PAC combo and its label are shown. The value set in Load
            ' is saved even when the combo is hidden.
            Case Keys.Control Or Keys.T
                RadLabel26.Visible = Not RadLabel26.Visible
                cbPAC.Visible = Not cbPAC.Visible
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Same flow as the main folder button, but for the payroll path, starting at
    ''' RutaArchivosNomina when the box is blank.
    ''' </summary>
    Private Sub btnRutaArchivosNomina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRutaArchivosNomina.Click
        Dim RetVal As DialogResult
        Try
            With FolderBrowserDialog1
                .Reset()
                .Description = " Seleccionar carpeta  "
                .ShowNewFolderButton = True
                If String.IsNullOrEmpty(txtRutaArchivosNomina.Text) Then
                    .SelectedPath = RutaArchivosNomina
                Else
                    .SelectedPath = txtRutaArchivosNomina.Text
                End If
                RetVal = .ShowDialog
                If RetVal = DialogResult.OK Then txtRutaArchivosNomina.Text = .SelectedPath & "\"
                .Dispose()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
