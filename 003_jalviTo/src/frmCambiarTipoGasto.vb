Imports ClassDatos.datos

''' <summary>
''' Gives the selected purchases another type of expense (Compras.idTipoGasto).
''' </summary>
Public Class frmCambiarTipoGasto
    Inherits Telerik.WinControls.UI.ShapedForm

    Private ld_idCompras() As String

    ''' <param name="idCompras">The purchase ids as a parenthesized list, such as "(5,9)".</param>
    Public Sub New(ByVal idCompras As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ld_idCompras = idCompras.Replace("(", "").Replace(")", "").Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
        lblCompras.Text = "Compras seleccionadas: " & ld_idCompras.Length
    End Sub

    Private Sub frmCambiarTipoGasto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTipoGasto(cbTipoGasto)
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If Val(CStr(cbTipoGasto.SelectedValue)) = 0 Then
            ShowErrorMessage("Debe seleccionar el tipo de gasto.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        For Each id As String In ld_idCompras
            fnEjecutaINV("UPDATE Compras SET idTipoGasto = @idTipoGasto WHERE idCompra = @idCompra", "@idTipoGasto", cbTipoGasto.SelectedValue, "@idCompra", CInt(id))
        Next
        ShowMessage("Tipo de gasto actualizado.", DatosEmpresa.Nombre)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
