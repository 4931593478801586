' Lets the user set the 8-character product/service key of one product, whose id and description
' come from the constructor and are shown on Load. The search button opens a picker dialog and
' then copies ld_ClaveProdServ into the text box. Save copies the key into slot 24 of the product
' array of the first open invoice form it finds, updates the productos row and closes.
Imports ClassDatos.datos

Public Class frmCapturaClaveProdServ
    Private ld_idProducto As String
    Private ld_descripcion As String

    Public Sub New(ByVal vidProd As String, ByVal vdescripcion As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' Esta llamada es exigida por el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.ld_idProducto = vidProd
        Me.ld_descripcion = vdescripcion
    End Sub

    Private Sub btnBuscarClaveProdServ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarClaveProdServ.Click
        Dim frmManagerCPS As New frmClaveProdServ
        frmManagerCPS.StartPosition = FormStartPosition.CenterScreen
        frmManagerCPS.ShowDialog()

        ' Load empties ld_ClaveProdServ, so if the dialog leaves it unset the box ends up empty.
        txtClaveProdServ.Text = ld_ClaveProdServ
        frmManagerCPS.Dispose()
        frmManagerCPS = Nothing
        txtClaveProdServ.Focus()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' Only the length is checked, so "0101" is rejected while any 8 characters pass.
        If txtClaveProdServ.Text.Length <> 8 Then
            ShowErrorMessage("Capture una clave válida.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' At most one invoice form gets the key, in this order; with none open only the table
        ' changes.
        If Not CheckForm(frmFacturaRestaurant33) Is Nothing Then
            frmFacturaRestaurant33.arrDatosProducto(24) = txtClaveProdServ.Text
        ElseIf Not CheckForm(frmFactura33) Is Nothing Then
            frmFactura33.arrDatosProducto(24) = txtClaveProdServ.Text
        ElseIf Not CheckForm(frmFacturaNotaria33) Is Nothing Then
            frmFacturaNotaria33.arrDatosProducto(24) = txtClaveProdServ.Text
        End If

        ' Doubling single quotes keeps the key inside its SQL string literal.
        EjecutarQuerySinResultados("Update productos set ClaveProdServ = '" & Replace(txtClaveProdServ.Text, "'", "''") & "' Where idProducto=" & ld_idProducto)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Matches by form Name and returns the open instance, or Nothing.
    ''' </summary>
    Private Function CheckForm(ByVal _form As Form) As Form
        For Each f As Form In Application.OpenForms
            If f.Name = _form.Name Then
                Return f
            End If
        Next

        Return Nothing
    End Function

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmCapturaClaveProdServ_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        txtidProducto.Text = ld_idProducto
        lblDescripcion.Text = ld_descripcion
        ld_ClaveProdServ = ""
    End Sub
End Class
