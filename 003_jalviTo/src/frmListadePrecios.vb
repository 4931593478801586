' Lets the user choose which price columns to print and filter by product type and warehouse, then
' opens the print form with SQL fragments built from those choices. On load both combo boxes are
' filled and every checkbox is cleared. The send button requires at least one checked box, builds
' the column expression through SeleccionarPrecio and the filter text, shows the print form
' modally and closes itself. Checkbox scans only see controls placed directly on the form, not
' ones inside containers.
Option Explicit On

Imports System.Windows.Forms
Imports ClassDatos
Public Class frmListadePrecios

    Public Sub New()
        MyBase.New()

        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        Dim sListaPrecios As String
        Dim sFiltros As String

        Dim i As Integer = 0

        ' With no box checked, SeleccionarPrecio would get an empty string, LastIndexOf would
        ' return -1 and Remove would throw, so the count must come first.
        For Each c As Control In Me.Controls
            If TypeOf c Is CheckBox Then
                If CType(c, CheckBox).Checked Then
                    i += 1
                End If
            End If
        Next

        If i = 0 Then
            datos.ShowErrorMessage("Debe seleccionarse al menos un precio.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        sListaPrecios = SeleccionarPrecio()
        sFiltros = ""

        ' A value of 0 turns a filter off: type 0 gives "(P.idTipoProducto= 0 or 0=0)", which is
        ' always true; warehouse 3 gives "((3 = 0) or (isnull(P.idAlmacen,0) = 3))". Products with
        ' a null warehouse count as 0. The text starts with "and", so it must follow an existing
        ' condition.
        sFiltros = " and (P.idTipoProducto= " & cbTipoProducto.SelectedValue & " or " & cbTipoProducto.SelectedValue & "=0) " & " and ((" & cbAlmacen.SelectedValue & " = 0) or (isnull(P.idAlmacen,0) = " & cbAlmacen.SelectedValue & "))"

        Dim f As New frmImprimirListadePrecios(sListaPrecios, sFiltros)
        f.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        f.ShowDialog()
        ' ShowDialog does not dispose the form, so it is disposed here.
        f.Dispose()
        f = Nothing
        GC.Collect()
        Me.Close()
    End Sub

    Private Sub LimpiaChecks()

        For Each c As Control In Me.Controls
            If TypeOf c Is CheckBox Then
                CType(c, CheckBox).Checked = False
            End If
        Next

    End Sub

    ''' <summary>
    ''' Each checked price is multiplied by 1 + iva + ieps + iva·ieps, which equals (1+iva)(1+ieps),
    ''' where iva is 0 when AplicaIVA is 0. For example, 16% and 8% give 1.2528. The terms are
    ''' joined with "+".
    ''' </summary>
    Private Function SeleccionarPrecio() As String
        Dim sNombre As String = ""
        Dim sPrecios As String = ""
        Dim sLabels As String = ""

        For Each c As Control In Me.Controls
            If TypeOf c Is CheckBox Then
                If CType(c, CheckBox).Checked Then

                    sNombre = CType(c, CheckBox).Name

                    If sNombre = "chkPrecio1" Then
                        sPrecios = sPrecios & "dbo.fnpadleft(Precio * (1+ (P.AplicaIVA*(dbo.fnIvaVigente(P.idEmpresa)/100)) + P.Porcientoieps/100 + ((P.AplicaIVA*(dbo.fnIvaVigente(P.idEmpresa)/100)) * (P.Porcientoieps/100)))) +"
                        ' Each heading is right-aligned in 15 characters, for example nine spaces
                        ' followed by "Precio". Headings follow the same control order as the
                        ' price terms.
                        sLabels = sLabels & "Precio".PadLeft(15)

                    ElseIf sNombre = "chkPrecio2" Then
                        sPrecios = sPrecios & "dbo.fnpadleft(PrecioMayorista * (1+ (P.AplicaIVA*(dbo.fnIvaVigente(P.idEmpresa)/100)) + P.Porcientoieps/100 + ((P.AplicaIVA*(dbo.fnIvaVigente(P.idEmpresa)/100)) * (P.Porcientoieps/100)))) +"
                        sLabels = sLabels & "Precio2".PadLeft(15)

                    ElseIf sNombre = "chkPrecio3" Then
                        sPrecios = sPrecios & "dbo.fnpadleft(Precio3 * (1+ (P.AplicaIVA*(dbo.fnIvaVigente(P.idEmpresa)/100)) + P.Porcientoieps/100 + ((P.AplicaIVA*(dbo.fnIvaVigente(P.idEmpresa)/100)) * (P.Porcientoieps/100)))) +"
                        sLabels = sLabels & "Precio3".PadLeft(15)

                    ElseIf sNombre = "chkPrecio4" Then
                        sPrecios = sPrecios & "dbo.fnpadleft(Precio4 * (1+ (P.AplicaIVA*(dbo.fnIvaVigente(P.idEmpresa)/100)) + P.Porcientoieps/100 + ((P.AplicaIVA*(dbo.fnIvaVigente(P.idEmpresa)/100)) * (P.Porcientoieps/100)))) +"
                        sLabels = sLabels & "Precio4".PadLeft(15)

                    ElseIf sNombre = "chkPrecio5" Then
                        sPrecios = sPrecios & "dbo.fnpadleft(Precio5 * (1+ (P.AplicaIVA*(dbo.fnIvaVigente(P.idEmpresa)/100)) + P.Porcientoieps/100 + ((P.AplicaIVA*(dbo.fnIvaVigente(P.idEmpresa)/100)) * (P.Porcientoieps/100)))) +"
                        sLabels = sLabels & "Precio5".PadLeft(15)
                    End If

                End If
            End If
        Next

        ' Every term ends in "+" with no trailing space, so the trimmed index is also valid in the
        ' untrimmed string and only the final "+" is removed.
        Return sPrecios.Remove(sPrecios.Trim.LastIndexOf("+"), 1) & " as ListaPrecios,'" & sLabels & "' as NombreCampos"
    End Function

    Private Sub frmListaPrecios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FillTipoProducto(cbTipoProducto)
        FillAlmacenes(cbAlmacen)

        LimpiaChecks()
    End Sub

    Private Sub btnCerrar_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

End Class
