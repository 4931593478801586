Imports System.Data.SqlClient

''' <summary>Cambia el vendedor (comisionista) de una factura guardada.</summary>
Public Class frmCambiarVendedor
    Private vidFactura As String
    Private vidVendedor As Object
    Private vidUsuario As Object

    Public Sub New(ByVal idFactura As Object, ByVal idVendedor As Object, ByVal idUsuarioCambia As Object)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidFactura = CStr(idFactura)
        vidVendedor = idVendedor
        vidUsuario = idUsuarioCambia
    End Sub

    Private Sub frmCambiarVendedor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillComisionista(cbComisionista)
        If vidVendedor IsNot Nothing Then cbComisionista.SelectedValue = vidVendedor
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If cbComisionista.SelectedValue Is Nothing Then
            ShowErrorMessage("Seleccione el vendedor.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("Update Facturas Set idVendedor = @idVendedor Where idFactura = @idFactura", cn)
                cmd.Parameters.AddWithValue("@idVendedor", cbComisionista.SelectedValue)
                cmd.Parameters.AddWithValue("@idFactura", Val(vidFactura))
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Dim vFormaPadre As Object = fnFormaQueAbre(Me, "cbComisionista")
        If vFormaPadre IsNot Nothing Then CType(fnValorMiembro(vFormaPadre, "cbComisionista"), ComboBox).SelectedValue = cbComisionista.SelectedValue
        ShowValidationMessage("Vendedor actualizado.", DatosEmpresa.Nombre)
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
