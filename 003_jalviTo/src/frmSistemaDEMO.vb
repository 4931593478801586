Imports Telerik.WinControls.UI
Imports Telerik.WinControls

''' <summary>
''' Activation of the company as a DEMO system. The activation code comes from the provider and
''' only the provider's licence service can confirm it; there is no key for it here, so every code
''' is refused and nothing is changed.
''' </summary>
Public Class frmSistemaDEMO

    Private ld_idEmpresa As Integer

    Public Sub New(ByVal idEmpresa As Integer)

        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ld_idEmpresa = idEmpresa
    End Sub

    Private Sub frmSistemaDEMO_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        lblEmpresa.Text = "Empresa: " & ld_idEmpresa & " - " & DatosEmpresa.Nombre
        txtCodigoActivacion.Select()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnActivar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnActivar.Click
        If txtCodigoActivacion.Text.Trim = "" Then
            ShowErrorMessage("Escriba el código de activación.", "Información requerida.")
            txtCodigoActivacion.Select()
            Exit Sub
        End If
        ShowErrorMessage("Código de activación no válido. Comuníquese con su proveedor.", "Sistema DEMO")
        txtCodigoActivacion.Text = ""
        txtCodigoActivacion.Select()
    End Sub

End Class
