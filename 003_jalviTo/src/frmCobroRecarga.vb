' Collects payment for a recharge of a given total. It loads payment methods from FormaPago33 into
' a combo, prefills the amount received with the total, and recomputes change whenever that amount
' is edited. Saving checks that a method is chosen and that change is not negative, then writes a
' single TPagoRecarga into the shared PagoRecarga array and sets the shared PagoRecargaCorrecto
' flag. Callers read those shared values after the form closes.
Imports System.text
Imports ClassDatos
Public Class frmCobroRecarga
    Inherits Telerik.WinControls.UI.ShapedForm
    ''' <summary>
    ''' Set by the constructor and used both for display and for the negative change shown when
    ''' nothing valid is received.
    ''' </summary>
    Dim vTotal As Double
    Dim cargando As Boolean

    ''' <summary>
    ''' Each form instance builds its own connection from StringConection, and FillFormaPagoLocal33
    ''' passes it to LoadDataSet.
    ''' </summary>
    Public ConeccionLocal As New SqlClient.SqlConnection(StringConection)
    Public Sub New(ByVal Total As Double)

        ' Llamada necesaria para inicializar el Diseñador de Windows Forms.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 0
        vTotal = Total
        InitializeComponent()

        ' Agregar cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        PagoRecargaCorrecto = False
        Me.Close()
    End Sub
    Public Sub FillFormaPagoLocal33(ByVal ctrlList As ListControl)
        Try
            ' The placeholder row has key '0', which sorts ahead of the real keys in the ordered
            ' union, so it sits at index 0, which guardar treats as no method chosen.
            Dim sSQL As New System.Text.StringBuilder("select '0' as ClaveFormaPago,'--Seleccione Forma de pago--' as FormaPago UNION ")
            sSQL.Append("select ClaveFormaPago,ClaveFormaPago + ' ' + FormaPago as FormaPago ")
            sSQL.Append("from FormaPago33 order by ClaveFormaPago ")
            ctrlList.DataSource = datos.LoadDataSet(sSQL.ToString, ConeccionLocal)
            ctrlList.DisplayMember = "FormaPago"
            ctrlList.ValueMember = "ClaveFormaPago"
            sSQL = Nothing
        Catch ex As Exception
            ' On failure only a message is shown and the combo is left unbound.
            datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub frmCobroPuntoVenta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        cargando = True
        vSoloGuardar = False
        FillFormaPagoLocal33(cbFormaPago)

        ' The configured default is applied as a list position, counting the placeholder as
        ' position 0.
        cbFormaPago.SelectedIndex = ContaConfiguracion.idFormaPagoDefault

        txtTotal.Text = Format(vTotal, "c")
        ' Prefilling the exact total makes the change start at 0.00, and selecting the text lets
        ' the first keystroke replace it.
        txtRecibido.Text = Format(vTotal, "0.00")
        txtRecibido.SelectionStart = 0
        txtRecibido.SelectionLength = txtRecibido.Text.Length
        ActiveControl = txtRecibido
        txtRecibido.Focus()
        txtRecibido.Select()
        cargando = False
    End Sub

    Private Sub txtRecibido_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtRecibido.KeyPress
        NumConFracPositivos(sender, e)
    End Sub

    Private Sub guardar()
        PagoRecargaCorrecto = False
        If cbFormaPago.SelectedIndex = 0 Then
            MessageBox.Show("Debe seleccionar la forma de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbFormaPago.Focus()
        Else
            Dim Recibido As Double
            ' Text that does not parse leaves Recibido at 0.
            Double.TryParse(txtRecibido.Text, Recibido)
            ' The change text is converted implicitly for the comparison, so a negative value
            ' means the amount received falls short of the total.
            If txtCambio.Text < 0 Then
                MessageBox.Show("Fondo insuficiente.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cbFormaPago.SelectedValue = "01"
                ' Setting the text to zero raises TextChanged, which sets the change to minus the
                ' total.
                txtRecibido.Text = "0.00"
                ActiveControl = txtRecibido
                txtRecibido.Focus()
                txtRecibido.Select()
                txtRecibido.SelectionStart = 0
                txtRecibido.SelectionLength = txtRecibido.Text.Length
            Else
                ' Every successful save replaces the array with exactly one payment entry.
                ReDim PagoRecarga(0)
                Dim ImportePagado As New TPagoRecarga
                ImportePagado.idFormaPago = cbFormaPago.SelectedValue
                ImportePagado.Recibido = Recibido
                ImportePagado.Cambio = txtCambio.Text
                PagoRecarga(0) = ImportePagado
                PagoRecargaCorrecto = True
            End If
        End If
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        guardar()
        ' The form stays open when validation fails, so the user can correct the input.
        If PagoRecargaCorrecto Then
            Me.Close()
        End If
    End Sub

    Private Sub txtRecibido_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRecibido.TextChanged
        Try
            ' A zero amount received shows the whole total as a negative change.
            If txtRecibido.Text = 0 Then
                txtCambio.Text = Format(0 - vTotal, "0.00")
            Else
                ' Text that cannot be converted throws, and the catch then treats it as zero
                ' received. For example, 100 received against 85 due gives 15.00.
                txtCambio.Text = Format(txtRecibido.Text - txtTotal.Text, "0.00")
            End If
        Catch ex As Exception
            txtCambio.Text = Format(0 - vTotal, "0.00")

        End Try
    End Sub

    Private Sub txtCantidadCopiasTicket_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        SoloEnterosPositivos(CType(sender, Telerik.WinControls.UI.RadTextBox), e)
    End Sub
End Class
