' A dialog collects a service reference or phone number, typed twice, plus an amount when no
' preset price was passed in. On accept it checks lengths, the amount and that both entries match.
' It then writes RecargaReferencia and RecargaImporte and closes. Cancelling writes an empty
' reference and a zero amount instead.
Imports Telerik.WinControls

Public Class frmRecargaReferencia 

    ''' <summary>
    ''' A value of 1 selects the phone-number flow, which requires exactly 10 characters. A value of
    ''' 2 requires a nonzero amount.
    ''' </summary>
    Dim vidBolsa As Integer
    Dim vProducto As String
    Dim vPrecio As Double
    Public Sub New(idBolsa As Integer, Prod As String, Precio As Double)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 2

        ' Stored before InitializeComponent so the Load handler can read them.
        vidBolsa = idBolsa
        vProducto = Prod
        vPrecio = Precio
        InitializeComponent()
    End Sub
   
    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        RecargaReferencia = ""
        RecargaImporte = 0
        Me.Close()
    End Sub

    Private Sub frmPreCargarFactura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.txtPrecio.Text = vPrecio
        lblMensaje2.Text = vProducto
        If vidBolsa = 1 Then
            lblMensaje.Text = "TECLEE NUMERO TELEFONICO"
            lblEtiqueta.Text = "Número Telefónico"

        Else
            lblMensaje.Text = "TECLEE REFERENCIA DE PAGO"
            lblEtiqueta.Text = "Referencia"
            lblPrecio.Visible = True
            txtPrecio.Visible = True
        End If

        ' This runs after the bag branch, so it alone decides whether the price is shown. A preset
        ' price of 50 hides the field, which still holds "50".
        If vPrecio > 0 Then
            lblPrecio.Visible = False
            txtPrecio.Visible = False
        Else
            lblPrecio.Visible = True
            txtPrecio.Visible = True
        End If

    End Sub

    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click
        If vidBolsa = 1 Then
            ' The Or makes either box failing the length check enough to reject.
            If Me.txtReferencia1.TextLength <> 10 Or Me.txtReferencia2.TextLength <> 10 Then
                ClassDatos.datos.ShowErrorMessage("El número de teléfono debe ser a 10 dígitos", DatosEmpresa.Nombre)
                Exit Sub
            End If
        End If

        ' Turns a blank amount into "0" so that the CDbl calls below can parse it.
        If txtPrecio.Text = "" Then txtPrecio.Text = "0"

        If vidBolsa = 2 Then


            If CDbl(txtPrecio.Text) = 0 Then
                ClassDatos.datos.ShowErrorMessage("El importe no puede ser ceros.", DatosEmpresa.Nombre)
                Exit Sub
            End If

        End If

        ' Applies to every bag: each entry needs at least 10 characters.
        If Me.txtReferencia1.TextLength < 10 Or Me.txtReferencia2.TextLength < 10 Then
            ClassDatos.datos.ShowErrorMessage("La Referencia de Servicio o Numero de teléfono debe ser mayor a 10 dígitos", DatosEmpresa.Nombre)
            Exit Sub
        End If

        If Me.txtReferencia1.Text <> Me.txtReferencia2.Text Then
            ClassDatos.datos.ShowErrorMessage("No coinciden los datos", DatosEmpresa.Nombre)
            Exit Sub
        End If

        ' With a preset price, the amount is the hidden text Load filled in.
        RecargaImporte = CDbl(txtPrecio.Text)
        RecargaReferencia = Me.txtReferencia1.Text
        Me.Close()
    End Sub

    Private Sub txtPrecio_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrecio.KeyPress
        NumConFracTextBox(sender, e)
    End Sub

    Private Sub txtReferencia1_Leave(sender As System.Object, e As System.EventArgs) Handles txtReferencia1.Leave
        ' Masks the entry on leave and unmasks it on enter, so digits show only while focused.
        Me.txtReferencia1.PasswordChar = "*"
    End Sub
    Private Sub txtReferencia1_Enter(sender As System.Object, e As System.EventArgs) Handles txtReferencia1.Enter
        Me.txtReferencia1.PasswordChar = Nothing
    End Sub
End Class
