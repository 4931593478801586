' Rounded dialog for choosing the LeerXMLCompras setting. The combo box starts on the configured
' value, and Accept copies the chosen value to frmCompras.LeerXML and closes.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports jalviTo.ModuleGenerales


Public Class frmLeerXMLCompra
    Inherits ShapedForm

    Public Sub New()
        Shape = New RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 0

        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub frmBuscarFamilia_Load(sender As Object, e As EventArgs) Handles Me.Load
        FillLeerCompras(Me.cbLeerXMLCompras)
        Me.cbLeerXMLCompras.SelectedValue = ContaConfiguracion.LeerXMLCompras
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        ' If nothing is selected, SelectedValue is Nothing and CInt gives 0.
        frmCompras.LeerXML = CInt(cbLeerXMLCompras.SelectedValue)
        Me.Close()
    End Sub
End Class
