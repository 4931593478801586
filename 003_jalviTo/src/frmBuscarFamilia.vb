Imports ClassDatos.datos

''' <summary>
''' Asked while a supplier's XML is read, for each product the catalogue does not hold yet: the
''' family and subfamily chosen here are the ones the new product is inserted with.
''' </summary>
Public Class frmBuscarFamilia
    Inherits Telerik.WinControls.UI.ShapedForm

    Public Sub New(ByVal Descripcion As String, ByVal PorcientoUtilidad As String, ByVal Precio As Double)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
        lblProducto.Text = Descripcion
        ' The sale price the product would get with the purchase's profit margin.
        lblPrecio.Text = "Costo: " & Format(Precio, "c") & "   Utilidad: " & Val(PorcientoUtilidad) & "%   Precio: " & Format(Precio * (1 + Val(PorcientoUtilidad) / 100), "c")
    End Sub

    Private Sub frmBuscarFamilia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FillTipoProducto(cbFamilia)
        cbFamilia.SelectedValue = ld_idFamiliaNuevaCompra
    End Sub

    Private Sub cbFamilia_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFamilia.SelectedIndexChanged
        FillTipoProductoDetalle(cbSubFamilia, CStr(cbFamilia.SelectedValue))
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If Val(CStr(cbFamilia.SelectedValue)) = 0 Then
            ShowErrorMessage("Debe seleccionar la familia.", DatosEmpresa.Nombre)
            cbFamilia.Focus()
            Exit Sub
        End If
        ld_idFamiliaNuevaCompra = CStr(cbFamilia.SelectedValue)
        ld_idSubFamiliaNuevaCompra = CStr(Val(CStr(cbSubFamilia.SelectedValue)))
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
