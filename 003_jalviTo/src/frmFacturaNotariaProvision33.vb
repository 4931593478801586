' Shows and edits the one provision record kept in frmFacturaNotaria33.DatosProvisionList. Loading
' copies the stored values into six text boxes, and saving replaces the list's contents with one
' record built from them; closing without saving leaves the list unchanged.
Option Strict Off
Option Explicit On
Public Class frmFacturaNotariaProvision33

    Sub New() 'constructor

        ' Gives the form rounded corners and a 2-pixel gray border before the designer controls
        ' are created.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        ' Llamada necesaria para el Diseñador de Windows Forms. 
        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Close()
    End Sub
    Private Sub frmFacturaNotariaProvision_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'recupera los valores de la colecion DatosProvisionList
        For Each MyItem As TDatosProvision In frmFacturaNotaria33.DatosProvisionList
            ' If the list holds several items, the last item's values stay in the boxes; if it is
            ' empty, the boxes keep their designer values.
            txtDerecho_Reg_Pub_Propiedad.Text = MyItem.Derecho_Reg_Pub_Propiedad
            txtAvaluos_Gastos.Text = MyItem.Avaluos_Gastos
            txtImpuesto_Traslado_Dominio.Text = MyItem.Impuesto_Traslado_Dominio
            txtISR.Text = MyItem.ISR
            txtIVA.Text = MyItem.IVA
            txtTotal.Text = MyItem.Total
        Next
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' Clearing first makes the list end with exactly one record, whatever it held before.
        frmFacturaNotaria33.DatosProvisionList.Clear()
        With frmFacturaNotaria33.DatosProvisionList
            Dim ItemProvision As New TDatosProvision
            ItemProvision.Derecho_Reg_Pub_Propiedad = txtDerecho_Reg_Pub_Propiedad.Text
            ItemProvision.Avaluos_Gastos = txtAvaluos_Gastos.Text
            ItemProvision.Impuesto_Traslado_Dominio = txtImpuesto_Traslado_Dominio.Text
            ItemProvision.ISR = txtISR.Text
            ItemProvision.IVA = txtIVA.Text
            ItemProvision.Total = txtTotal.Text

            .Add(ItemProvision)
        End With
        Close()
    End Sub

    ''' <summary>
    ''' All six boxes share this handler, which passes the box and the key event to
    ''' NumConFracTextBox.
    ''' </summary>
    Private Sub txtDerecho_Reg_Pub_Propiedad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAvaluos_Gastos.KeyPress, txtDerecho_Reg_Pub_Propiedad.KeyPress, txtImpuesto_Traslado_Dominio.KeyPress, txtTotal.KeyPress, txtISR.KeyPress, txtIVA.KeyPress
        NumConFracTextBox(CType(sender, TextBox), e)
    End Sub
End Class
