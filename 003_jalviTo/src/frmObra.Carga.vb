' Edits records of the "Obras" table on a rounded Telerik form. On load it fills the type, status
' and employee lists and decides whether export is allowed from the user's data. It then builds
' hsFields, which links each input control to a column, and resets the form through the clear
' button. The search button hands off to Buscar, and closing asks for confirmation only while
' HuboCambios is set. The cargando flag stays raised for the whole load sequence.
Partial Public Class frmObra
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents txtFechaFinReal As System.Windows.Forms.MaskedTextBox
    Public WithEvents txtFechaInicioReal As System.Windows.Forms.MaskedTextBox
    Public WithEvents dgClientes As System.Windows.Forms.DataGridView

    Dim strTableName As String = String.Empty
    Dim strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name, each entry holds the column name, a flag ("KA" only on txtidObra, "M"
    ''' or empty elsewhere), and "D" for the four date boxes or "V" for all other controls.
    ''' </summary>
    Dim hsFields As New Dictionary(Of String, String())
    Dim Buscando As Boolean = False

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' With no pending changes the form closes at once; answering No to the prompt keeps it
        ' open with its edits.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Sub New()
        ' Corner radius 12 with a zero-width gray border, set before the designer controls are
        ' created.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 0
        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub

    Private Sub frmProveedores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' cargando stays True until the last line of Load, so it also covers the list fills and
        ' the clear-button click.
        cargando = True
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        FillTipoObra(cbTipoObra)
        FillEstatus(cbEstatus)
        FillEmpleados(cbEmpleadoResponsable)

        strTableName = "Obras"
        ' Dictionary.Add throws on a duplicate key, so the map is emptied before it is rebuilt.
        hsFields.Clear()
        hsFields.Add("txtidObra", {"idObra", "KA", "V"})
        hsFields.Add("txtidEmpresa", {"idEmpresa", "M", "V"})
        hsFields.Add("txtDescripcion", {"Descripcion", "M", "V"})
        hsFields.Add("txtCalle", {"Calle", "", "V"})
        hsFields.Add("txtNumeroExterior", {"NumeroExterior", "", "V"})
        hsFields.Add("txtNumeroContrato", {"NumeroContrato", "", "V"})
        hsFields.Add("txtNumeroInterior", {"NumeroInterior", "", "V"})
        hsFields.Add("txtColonia", {"Colonia", "", "V"})
        hsFields.Add("txtLocalidad", {"Localidad", "", "V"})
        hsFields.Add("txtMunicipio", {"Municipio", "", "V"})
        hsFields.Add("txtEstado", {"Estado", "", "V"})
        hsFields.Add("txtPais", {"Pais", "", "V"})
        hsFields.Add("txtCodigoPostal", {"CodigoPostal", "", "V"})
        hsFields.Add("txtLugar", {"Lugar", "", "V"})
        hsFields.Add("txtLugarDos", {"LugarDos", "", "V"})
        hsFields.Add("cbTipoObra", {"idTipoObra", "M", "V"})
        hsFields.Add("cbEmpleadoResponsable", {"idEmpleadoResponsable", "M", "V"})
        hsFields.Add("txtFechaInicioContrato", {"FechaInicioContrato", "M", "D"})
        hsFields.Add("txtFechaFinContrato", {"FechaFinContrato", "M", "D"})
        hsFields.Add("txtFechaInicioReal", {"FechaInicioReal", "", "D"})
        hsFields.Add("txtFechaFinReal", {"FechaFinReal", "", "D"})
        hsFields.Add("txtidCliente", {"idCliente", "M", "V"})
        hsFields.Add("txtidPresupuesto", {"idPresupuesto", "M", "V"})
        hsFields.Add("txtidProducto", {"idProducto", "M", "V"})
        hsFields.Add("txtPrecioPresupuesto", {"Presupuesto", "M", "V"})
        hsFields.Add("cbEstatus", {"Estatus", "M", "V"})
        hsFields.Add("txtObservaciones", {"Observaciones", "", "V"})
        hsFields.Add("txtPrecioSubTotal", {"SubTotal", "", "V"})
        hsFields.Add("txtPrecio5alMillar", {"CincoAlMillar", "", "V"})
        hsFields.Add("txtPrecioAmortizacion", {"Amortizacion", "", "V"})
        hsFields.Add("txtPrecioIVA", {"IVA", "", "V"})
        hsFields.Add("txtPrecioTotal", {"Total", "", "V"})
        hsFields.Add("txtAnno", {"Anno", "M", "V"})

        ' The change flag is reset before the clear click, which runs while cargando is still
        ' True.
        HuboCambios = False
        btnLimpiar.PerformClick()
        cargando = False
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

End Class
