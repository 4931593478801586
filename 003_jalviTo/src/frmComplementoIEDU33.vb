' Edits four values held in frmFactura33 fields. On load the form copies them into its controls.
' Send checks the CURP, then writes the controls back to those fields and closes. Close leaves the
' fields unchanged.
Imports System.Text.RegularExpressions

Public Class frmComplementoIEDU33
    Sub New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        InitializeComponent()

    End Sub
    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        ' The pattern expects letters, a two-digit year, a month starting 0–1, a day starting 0–3,
        ' M or H, three consonants, then two check characters.
        If Not Regex.IsMatch(txtCURP.Text, "[A-Z][AEIOUX][A-Z]{2}[0-9]{2}[0-1][0-9][0-3][0-9][MH][A-Z]{2}[BCDFGHJKLMNÑPQRSTVWXYZ]{3}[0-9A-Z][0-9]") Then
            MessageBox.Show("Teclee un CURP valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCURP.Focus()
            Exit Sub
        End If
        ' These run only after the CURP passes, so a rejected entry changes none of the shared
        ' fields.
        frmFactura33.vNombreAlumno = txtnombreAlumno.Text
        frmFactura33.vautRVOE = txtautRVOE.Text
        frmFactura33.vCURP = txtCURP.Text
        frmFactura33.vnivelEducativo = cbNivelEducativo.Text
        Me.Close()
    End Sub

    Private Sub frmPasswordCancelacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtnombreAlumno.Text = frmFactura33.vNombreAlumno
        txtautRVOE.Text = frmFactura33.vautRVOE
        txtCURP.Text = frmFactura33.vCURP
        cbNivelEducativo.Text = frmFactura33.vnivelEducativo
        txtnombreAlumno.Focus()
    End Sub


    ''' <summary>
    ''' Closes without writing back.
    ''' </summary>
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
