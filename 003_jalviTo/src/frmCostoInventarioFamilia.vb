''' <summary>
''' Lets the user pick product type, stock filter, warehouse and unit of measure from combo boxes
''' filled on load, then opens the inventory cost print form with those choices as strings.
''' </summary>
Public Class frmCostoInventarioFamilia

    Public Sub New()
        ' Forma Redonda
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        ' Color del borde
        Me.BorderColor = Color.Gray
        ' Ancho del borde
        Me.BorderWidth = 2

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        Dim obj As New frmImprimirCostoInventarioFamilia(CStr(cbTipoProducto.SelectedValue), CStr(cbFiltroExistencias.SelectedValue), CStr(cbAlmacen.SelectedValue), CStr(cbUnidadMedida.SelectedValue))
        obj.StartPosition = FormStartPosition.CenterScreen
        obj.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here once
        ' the modal dialog returns.
        obj.Dispose()
        obj = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Handles this form's Load, so all four combo boxes are filled before Enviar reads them.
    ''' </summary>
    Private Sub frmListaPrecios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillUnidadMedida(cbUnidadMedida)
        FillTipoProducto(cbTipoProducto)
        FillAlmacenes(cbAlmacen)
        FillFiltroExistencias(cbFiltroExistencias)
    End Sub

    Private Sub btnCerrar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
