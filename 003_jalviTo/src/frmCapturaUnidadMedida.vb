Imports ClassDatos

''' <summary>
''' Lets the user choose a unit of measure for one product and saves the choice. The search button
''' opens a modal frmUnidadMedida, and afterwards the shared values ld_ClaveUnidadMedida and
''' ld_idUnidadMedida are read back. Load clears both values, so each use of the form starts empty.
''' Saving copies them into the first open invoice form that is found and updates the productos and
''' UnidadMedida tables.
''' </summary>
Public Class frmCapturaUnidadMedida
    Dim ld_idProducto, ld_descripcion As String
    Sub New(vidProd As String, vdescripcion As String)

        ' The rounded shape and border are set before InitializeComponent runs.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_idProducto = vidProd
        ld_descripcion = vdescripcion

    End Sub

    Private Sub btnBuscarClaveProdServ_Click(sender As Object, e As EventArgs) Handles btnBuscarClaveProdServ.Click
        Dim ifrm As New frmUnidadMedida
        ifrm.StartPosition = FormStartPosition.CenterScreen
        ifrm.ShowDialog()
        ifrm.Dispose()
        ifrm = Nothing

        ' This reads the shared key only after ShowDialog has returned and the dialog has been
        ' disposed.
        txtClaveUnidadMedida.Text = ld_ClaveUnidadMedida
        txtClaveUnidadMedida.Focus()

    End Sub
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        ' A key typed by hand that differs from the key chosen by search, for example "H87"
        ' against "KGM", is rejected. An empty id is rejected as well.
        If txtClaveUnidadMedida.Text = "" OrElse txtClaveUnidadMedida.Text <> ld_ClaveUnidadMedida OrElse ld_idUnidadMedida = "" Then
            datos.ShowErrorMessage("Capture una clave válida.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' The first match wins, in this order: restaurant, general, notary. Slots 6 and 7 receive
        ' the id and the key. If none of these forms is open, only the database is updated.
        If Not IsNothing(CheckForm(frmFacturaRestaurant33)) Then
            frmFacturaRestaurant33.arrDatosProducto(6) = ld_idUnidadMedida
            frmFacturaRestaurant33.arrDatosProducto(7) = ld_ClaveUnidadMedida
        ElseIf Not IsNothing(CheckForm(frmFactura33)) Then
            frmFactura33.arrDatosProducto(6) = ld_idUnidadMedida
            frmFactura33.arrDatosProducto(7) = ld_ClaveUnidadMedida
        ElseIf Not IsNothing(CheckForm(frmFacturaNotaria33)) Then
            frmFacturaNotaria33.arrDatosProducto(6) = ld_idUnidadMedida
            frmFacturaNotaria33.arrDatosProducto(7) = ld_ClaveUnidadMedida
        End If

        'Actualizamos el producto con la clave nueva elegida por el usuario.
        EjecutarQuerySinResultados("Update productos set idUnidadMedida = " & ld_idUnidadMedida & " Where idProducto=" & ld_idProducto)
        'Por si se eligio una clave nueva, la activamos.
        EjecutarQuerySinResultados("Update UnidadMedida set Estatus='A' Where idUnidadMedida=" & ld_idUnidadMedida)

        Me.Close()

    End Sub
    ''' <summary>
    ''' Matches by Name against Application.OpenForms and returns the first open form found, or
    ''' Nothing.
    ''' </summary>
    Private Function CheckForm(ByVal _form As Form) As Form
        For Each f As Form In Application.OpenForms
            If f.Name = _form.Name Then
                Return f
            End If
        Next
        Return Nothing
    End Function
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmCapturaClaveProdServ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtidProducto.Text = ld_idProducto
        lblDescripcion.Text = ld_descripcion

        ' Clearing these values stops a choice left from an earlier use from passing the check in
        ' btnGuardar_Click.
        ld_ClaveUnidadMedida = ""
        ld_idUnidadMedida = ""
    End Sub

End Class
