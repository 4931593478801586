' Sets up the purchase form. The constructor gives it a rounded gray shape before building its
' controls. The Load handler sets the shared cargando flag, shows or hides buttons and a grid
' column from user, company and configuration settings, fills each combo box, picks default
' values, and clears the flag at the end.
Partial Public Class frmCompras
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents cbMoneda As System.Windows.Forms.ComboBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents cbTipoGasto As System.Windows.Forms.ComboBox
    Public WithEvents cbMetodoPago As System.Windows.Forms.ComboBox
    Public WithEvents cbFormaPago As System.Windows.Forms.ComboBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents cbAlmacen As System.Windows.Forms.ComboBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents cbCondicionesPago As System.Windows.Forms.ComboBox
    Public WithEvents lblFechaVencimientoCredito As System.Windows.Forms.Label
    Public WithEvents txtFechaVencimientoCredito As System.Windows.Forms.MaskedTextBox

    Public mensajeMaximo As Boolean = True
    ''' <summary>
    ''' Declared with an upper bound of -1, so it starts as an empty array.
    ''' </summary>
    Public DatosPreciosExtra(-1) As TDatosPreciosExtras
    ''' <summary>
    ''' Fixed size of 20 slots, indices 0 to 19.
    ''' </summary>
    Public arrDatosProveedor(19) As String 'Guarda los datos del Proveedor 
    ''' <summary>
    ''' Fixed size of 41 slots, indices 0 to 40.
    ''' </summary>
    Public arrDatosProducto(40) As String 'Guarda los datos del Producto 
    ''' <summary>
    ''' Only prepares the start data for the "Calc" process; nothing here starts it.
    ''' </summary>
    Public MyApp As New ProcessStartInfo("Calc")

    Public Sub New()
        ' The shape and border are set before InitializeComponent builds the controls.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 0
        InitializeComponent()
    End Sub

    Private Sub frmCompras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cargando = True

        ' 150615 agregado para checar pagos desde Compras
        btnPagos.Visible = DatosUsuario.CapturaPagosCobros
        'verificar el rfc para ocultar las etiquetas
        btnEtiquetas.Visible = IIf(DatosEmpresa.RFC = "AAAA010101AAA", True, False)
        If ContaConfiguracion.OtrosPreciosPorciento = "1" Then
            ' When the setting is "1", the per-row price button column is hidden.
            dgDetalle.Columns("clbtnPrecios").Visible = False
        End If

        dtpFecha.Value = Now

        txtidEmpresa.Text = DatosEmpresa.idEmpresa

        FillTipoDocumento(cbTipoDocumento)
        FillMonedas(cbMoneda)
        FillTipoGasto(cbTipoGasto)
        FillFormaPago33(cbFormaPago)
        FillMetodoPago33(cbMetodoPago)
        FillCondicionesPago(cbCondicionesPago)
        FillAlmacenes(cbAlmacen)

        ' Defaults are assigned after the fills, so the values can match items already in the
        ' lists.
        cbFormaPago.SelectedValue = ContaConfiguracion.idFormaPagoDefault
        cbMetodoPago.SelectedValue = ContaConfiguracion.idMetodoPagoDefault
        cbMoneda.SelectedValue = 1
        cbTipoDocumento.Focus()

        cargando = False
        ' Puts the mouse cursor back to the default once loading ends.
        Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
End Class
