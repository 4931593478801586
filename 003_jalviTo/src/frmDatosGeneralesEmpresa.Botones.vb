' Event handlers for the company-data form: choosing file folders, keeping the region and country
' text boxes in step with their combo boxes, editing the employer-registration grid, opening
' related setup forms, and switching the system to demo mode. A shared flag, cargando, silences
' the combo-box handlers while it is set. Several handlers hand work to routines outside this
' class (FillEstados, ActualizaidSYBERIA, EliminarPermisos, GuardarPermiso) and then refresh this
' form or frmPrincipal from the stored result.
Imports ClassDatos.datos

Partial Public Class frmDatosGeneralesEmpresa
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' While True, every SelectedIndexChanged handler here returns at once, so combo changes made
    ''' in code don't overwrite the text boxes, refill the states or rewrite permissions.
    ''' </summary>
    Dim cargando As Boolean

    Private Sub btnRutaArchivos_Click(sender As Object, e As EventArgs) Handles btnRutaArchivos.Click
        Try
            Dim resultado As DialogResult
            ' Both folder buttons use the same FolderBrowserDialog1, so Reset clears what the
            ' other button left before this one sets its own values.
            With FolderBrowserDialog1
                .Reset()
                .Description = " Seleccionar carpeta  "
                .ShowNewFolderButton = True
                ' An empty text box falls back to the module default, so the dialog opens on the
                ' last saved folder rather than on nothing.
                If String.IsNullOrEmpty(txtRutaArchivos.Text) Then
                    .SelectedPath = ModuleGenerales.RutaArchivos
                Else
                    .SelectedPath = txtRutaArchivos.Text
                End If
                resultado = .ShowDialog
                If resultado = System.Windows.Forms.DialogResult.OK Then
                    ' A trailing backslash is added so that file names can be appended straight to
                    ' the path, for example choosing C:\Datos stores "C:\Datos\".
                    txtRutaArchivos.Text = .SelectedPath & "\"
                End If
                .Dispose()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub frmDatosGeneralesEmpresa_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' KeyData holds the key together with its modifiers, so each case matches only that exact
        ' combination; Ctrl+Shift+T, for instance, matches nothing.
        Select Case e.KeyData
            Case Keys.Control Or Keys.T
                Dim iExForm As New InputBoxExForm("Mostrar ocultos", True, "Datos empresa", "",
                                                  MessageBoxIcon.Exclamation, Color.AliceBlue, Color.Red, Me.Font, 390, 390)
                iExForm.ShowDialog()
                Dim R As String = iExForm.DefaultResponse
                iExForm.Dispose()
                ' Only an exact match of the ClaveMostrarOcultos setting in the program's config shows
                ' the hidden controls. Cancelling or typing anything else does nothing. Each control's
                ' visibility is flipped, so entering the code again hides them.
                If String.Equals(R, System.Configuration.ConfigurationManager.AppSettings("ClaveMostrarOcultos")) Then
                    lblPuntoVenta.Visible = Not lblPuntoVenta.Visible
                    cbEsPuntoVenta.Visible = Not cbEsPuntoVenta.Visible
                    lblidSYBERIA.Visible = Not lblidSYBERIA.Visible
                    txtidSYBERIA.Visible = Not txtidSYBERIA.Visible
                    btnidSYBERIA.Visible = Not btnidSYBERIA.Visible
                End If
            Case Keys.Control Or Keys.E
                Dim fa As New frmAgregarEmpresa
                fa.StartPosition = FormStartPosition.CenterScreen
                fa.ShowDialog()
                fa.Dispose()
            Case Keys.Control Or Keys.K
                Dim fa As New frmMensajesProveedor
                fa.StartPosition = FormStartPosition.CenterScreen
                fa.ShowDialog()
                fa.Dispose()
            ' Escape closes the form with no save or confirmation step in this handler.
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Same steps as btnRutaArchivos_Click, but for the payroll folder and its own module default.
    ''' </summary>
    Private Sub btnRutaArchivosNomina_Click(sender As Object, e As EventArgs) Handles btnRutaArchivosNomina.Click
        Try
            Dim resultado As DialogResult
            With FolderBrowserDialog1
                .Reset()
                .Description = " Seleccionar carpeta  "
                .ShowNewFolderButton = True
                If String.IsNullOrEmpty(txtRutaArchivosNomina.Text) Then
                    .SelectedPath = ModuleGenerales.RutaArchivosNomina
                Else
                    .SelectedPath = txtRutaArchivosNomina.Text
                End If
                resultado = .ShowDialog
                If resultado = System.Windows.Forms.DialogResult.OK Then
                    txtRutaArchivosNomina.Text = .SelectedPath & "\"
                End If
                .Dispose()
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnContaConfiguracion_Click(sender As Object, e As EventArgs) Handles btnContaConfiguracion.Click
        Dim fContaConfiguracion = New frmContaConfiguracion
        fContaConfiguracion.StartPosition = FormStartPosition.CenterScreen
        fContaConfiguracion.ShowDialog()
        fContaConfiguracion.Dispose()
        ' The configuration form may change PagoServicios, so the button's visibility is read
        ' again only after that dialog has closed.
        btnPagoServicios.Visible = CBool(ContaConfiguracion.PagoServicios)
    End Sub

    Private Sub cbRegimenFiscal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbRegimenFiscal.SelectedIndexChanged
        If cargando Then Exit Sub
        ' The display text and the key from SelectedValue are both copied, so the text boxes hold
        ' the name and the code of the chosen item.
        txtRegimenFiscal.Text = cbRegimenFiscal.Text
        txtClaveRegimenFiscal.Text = cbRegimenFiscal.SelectedValue
    End Sub

    Private Sub cbPais_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPais.SelectedIndexChanged
        If cargando Then Exit Sub
        ' The state list is refilled for the new country before its text is copied, so cbEstado
        ' only offers states of the selected country.
        FillEstados(cbEstado, cbPais.SelectedValue)
        txtPais.Text = cbPais.Text
        txtClavePais.Text = cbPais.SelectedValue
    End Sub

    Private Sub cbEstado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbEstado.SelectedIndexChanged
        If cargando Then Exit Sub
        txtEstado.Text = cbEstado.Text
        txtClaveEstado.Text = cbEstado.SelectedValue
    End Sub

    Private Sub dgRegistroPatronal_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgRegistroPatronal.CellContentClick
        ' RowIndex is -1 for a header click, and the placeholder new row can't be removed, so both
        ' are skipped; only clicks in the clEliminar column delete.
        If e.RowIndex >= 0 AndAlso Not dgRegistroPatronal.Rows(e.RowIndex).IsNewRow AndAlso dgRegistroPatronal.Columns(e.ColumnIndex).Name = "clEliminar" Then
            dgRegistroPatronal.Rows.RemoveAt(e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' Both fields must be filled; the row gets its values in grid column order, and the inputs are
    ''' cleared for the next entry.
    ''' </summary>
    Private Sub btnRegistroPatronal_Click(sender As Object, e As EventArgs) Handles btnRegistroPatronal.Click
        If txtRegistroPatronal.Text = "" Then
            ShowErrorMessage("Teclee registro patronal", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If txtDescripcionRegistroPatronal.Text = "" Then
            ShowErrorMessage("Teclee descripción del registro patronal", DatosEmpresa.Nombre)
            Exit Sub
        End If
        dgRegistroPatronal.Rows.Add(txtRegistroPatronal.Text, txtDescripcionRegistroPatronal.Text)
        txtRegistroPatronal.Text = ""
        txtDescripcionRegistroPatronal.Text = ""
    End Sub

    Private Sub btnidSYBERIA_Click(sender As Object, e As EventArgs) Handles btnidSYBERIA.Click
        Try
            ' DatosEmpresa is updated only if ActualizaidSYBERIA returns without throwing, so the
            ' value in memory follows the stored one. Empty text is passed on unchecked.
            ActualizaidSYBERIA(txtidSYBERIA.Text)
            DatosEmpresa.idSYBERIA = txtidSYBERIA.Text
            ShowMessage("idSYBERIA asignado correctamente.", DatosEmpresa.Nombre)
        Catch ex As Exception
            ShowErrorMessage("Error al asignar el idSYBERIA", DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub cbEsPuntoVenta_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbEsPuntoVenta.SelectedIndexChanged
        If cargando Then Exit Sub
        ' Only SelectedValue 1 acts; any other value leaves permissions as they are.
        If cbEsPuntoVenta.SelectedValue = 1 Then
            Dim fs() As Integer = {1, 11, 18, 181, 182, 183, 184, 186, 187, 188, 189, 12, 13, 14, 16, 19,
            15, 151, 152, 7, 71, 72, 73, 731, 732, 733, 734, 735, 736, 737, 738, 74, 75, 76,
            2, 21, 22, 221, 24, 241,
            3, 32, 321, 361, 362, 329, 322, 35, 414, 411, 412, 413, 417, 419, 363, 364, 420, 423, 6}
            ' The current user's permissions are deleted first and then each id in fs is saved, so
            ' the list replaces the old set instead of adding to it.
            EliminarPermisos(idUsuario)
            For f As Integer = 0 To fs.Length - 1
                GuardarPermiso(idUsuario, fs(f))
            Next
            ' Menus are disabled and then enabled again from the saved permissions, so the main
            ' window shows the new set right away.
            frmPrincipal.InHabilitaMenus()
            frmPrincipal.AplicarPermiso(idUsuario)
        End If
    End Sub

    Private Sub btnPagoServicios_Click(sender As Object, e As EventArgs) Handles btnPagoServicios.Click
        Dim fRecargas As New frmRecargas
        fRecargas.StartPosition = FormStartPosition.CenterScreen
        fRecargas.ShowDialog()
        fRecargas.Dispose()
    End Sub

    Private Sub btnDEMO_Click(sender As Object, e As EventArgs) Handles btnDEMO.Click
        ' Only the exact text "NO" allows the change; any other value, empty included, is treated
        ' as already demo.
        If DatosEmpresa.esDEMO <> "NO" Then
            ShowErrorMessage("Este sistema YA es DEMO. Comuníquese con su proveedor.", "ERROR")
        Else
            If MessageBox.Show("¿Seguro desea configurar como DEMO?", "Sistema DEMO", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                ' Name, RFC, phone and email are checked in that order; the first empty one gets
                ' focus and the change stops there.
                If txtNombre.Text = "" Then
                    ShowErrorMessage("Escriba nombre de la empresa.", "Información requerida.")
                    txtNombre.Select()
                    Exit Sub
                End If

                If txtRFC.Text = "" Then
                    ShowErrorMessage("Escriba RFC de la empresa.", "Información requerida.")
                    txtRFC.Select()
                    Exit Sub
                End If

                If txtTelefonos.Text = "" Then
                    ShowErrorMessage("Escriba teléfono de contacto.", "Información requerida.")
                    txtTelefonos.Select()
                    Exit Sub
                End If

                If txtEmail.Text = "" Then
                    ShowErrorMessage("Escriba email de contacto.", "Información requerida.")
                    txtEmail.Select()
                    Exit Sub
                End If

                Dim f As New frmSistemaDEMO(DatosEmpresa.idEmpresa)
                f.StartPosition = FormStartPosition.CenterScreen
                f.ShowDialog()
                ' The application exits after the demo dialog closes, whatever that dialog
                ' returned.
                Application.Exit()
            End If
        End If
    End Sub

    Private Sub txtRFC_Leave(sender As Object, e As EventArgs) Handles txtRFC.Leave
        ' The alias box is disabled when the RFC equals that literal exactly, with no trimming or
        ' case change.
        If txtRFC.Text = "AAA010101AAA" Then
            txtAlias.Enabled = False
        Else
            txtAlias.Enabled = True
        End If

        ' This test runs last, so its result sets the final enabled state of txtAlias.
        If DatosEmpresa.esDEMO <> "NO" Then
            txtAlias.Enabled = False
        Else
            txtAlias.Enabled = True
        End If
    End Sub

End Class
