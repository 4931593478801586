' Partial employee form that fills its combo boxes on load, maps each edit control to a column of
' the Empleados table, and then runs a search. The load handler sets the shared cargando flag for
' the whole setup and clears HuboCambios before the search, so the initial fill is not counted as
' a user change. The close button reads HuboCambios to decide whether to confirm. Combos are
' filled before the field map is built and before the search runs, so their data sources exist
' when values are loaded into them.
Imports System.Data.SqlClient
Imports ClassCFDi_RALNEZO_V32
Partial Public Class frmEmpleados
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents cbRiesgoPuesto As System.Windows.Forms.ComboBox
    Public WithEvents cbEstatus As System.Windows.Forms.ComboBox
    Public WithEvents cbPlantillaRecibo As System.Windows.Forms.ComboBox
    Public WithEvents cbSindicalizado As System.Windows.Forms.ComboBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents cbEstado As System.Windows.Forms.ComboBox
    Public WithEvents cbPais As System.Windows.Forms.ComboBox
    Public WithEvents cbClaveEntFed As System.Windows.Forms.ComboBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents cbCuentaBanco As System.Windows.Forms.ComboBox
    Public WithEvents cbRegistroPatronal As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Set to "Empleados" in the load handler; strOptType is not assigned in this part of the
    ''' class.
    ''' </summary>
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name; each value is {column name, flag ("KA", "M" or empty), type ("V", or
    ''' "D" for the start-date field)}.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    Public Sub New()

        ' The window shape and border are set before InitializeComponent, on a rounded rectangle
        ' of radius 12 with no border width.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 0

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' Unsaved edits need a Yes answer before closing, and Chr(13) splits the prompt over two
        ' lines; with no edits the form closes at once.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Public Sub FillComboCuentaBanco(ByVal ctrlList As ListControl)
        Using cnSAT = New Data.SqlClient.SqlConnection(StringConection)
            Try

                ' The five options are literal SELECTs joined by UNION, so no table is read; ids
                ' run from 0 (the "Seleccione" placeholder) to 4.
                Dim strSQL As New Text.StringBuilder("select 0 as idOperacion, '---- Seleccione ----' as Descripcion UNION ")
                strSQL.Append("select 1 as idOperacion, 'Cuenta bancaria (11 digitos)' as Descripcion UNION ")
                strSQL.Append("select 2 as idOperacion, 'Celular (10 digitos)' as Descripcion UNION ")
                strSQL.Append("select 3 as idOperacion, 'Tarjeta (16 digitos)' as Descripcion UNION ")
                strSQL.Append("select 4 as idOperacion, 'CLABE (18 digitos)' as Descripcion")
                ' DisplayMember and ValueMember are set after binding, so they refer to the
                ' Descripcion and idOperacion columns of the returned set.
                ctrlList.DataSource = datos.LoadDataSet(strSQL.ToString, cnSAT)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "idOperacion"
                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub FillSiNo(ByVal ctrlList As ListControl)
        Using cnSAT = New Data.SqlClient.SqlConnection(StringConection)
            Try
                Dim strSQL As New Text.StringBuilder("")
                ' The stored value and the shown text are the same string, "No" or "Si".
                strSQL.Append("select 'No' as id, 'No' as Descripcion UNION ")
                strSQL.Append("select 'Si' as id, 'Si' as Descripcion")
                ctrlList.DataSource = datos.LoadDataSet(strSQL.ToString, cnSAT)
                ctrlList.DisplayMember = "Descripcion"
                ctrlList.ValueMember = "id"
                strSQL = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub frmClientes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag stays True until the final search has run.
        cargando = True

        FillNominaRegimen(cbTipoRegimen)
        FillNominaDepartamento(cbDepartamento)
        FillNominaBanco(cbBanco)
        FillNominaRiesgoPuesto(cbRiesgoPuesto)
        FillNominaTipoJornada(cbTipoJornada)
        FillComboCuentaBanco(cbCuentaBanco)
        FillNominaTipoContrato(cbTipoContrato)
        FillRegistroPatronal(cbRegistroPatronal)
        ' Export is allowed only when the user's ExportarExcel setting converts to True.
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)

        FillEstatus(cbEstatus)
        FillPlantillaRecibo(cbPlantillaRecibo)
        FillPais(cbPais)
        ' FillPais must run first because the state list is filtered by the country currently
        ' selected in cbPais.
        FillEstados(cbEstado, CStr(cbPais.SelectedValue))
        ' This list always uses the "MEX" states, whatever country is selected.
        FillEstados(cbClaveEntFed, "MEX")
        FillSiNo(cbSindicalizado)

        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        strTableName = "Empleados"

        ' Clearing first keeps Add from throwing on a duplicate key if the map is rebuilt.
        hsFields.Clear()
        ' This is the only entry with "KA"; the others use "M" or an empty flag.
        hsFields.Add("txtidEmpleado", {"idEmpleado", "KA", "V"})
        hsFields.Add("txtidEmpresa", {"idEmpresa", "M", "V"})
        hsFields.Add("txtNumeroEmpleado", {"NumeroEmpleado", "M", "V"})
        hsFields.Add("txtNombreEmpleado", {"NombreEmpleado", "M", "V"})
        hsFields.Add("txtRFC", {"RFC", "M", "V"})
        hsFields.Add("txtCalle", {"Calle", "", "V"})
        hsFields.Add("txtNumeroExterior", {"NumeroExterior", "", "V"})
        hsFields.Add("txtNumeroInterior", {"NumeroInterior", "", "V"})
        hsFields.Add("txtColonia", {"Colonia", "", "V"})
        hsFields.Add("txtLocalidad", {"Localidad", "", "V"})
        hsFields.Add("txtMunicipio", {"Municipio", "", "V"})
        hsFields.Add("txtEstado", {"Estado", "", "V"})
        hsFields.Add("txtPais", {"Pais", "M", "V"})
        hsFields.Add("txtCodigoPostal", {"CodigoPostal", "", "V"})
        hsFields.Add("txtCURP", {"CURP", "M", "V"})
        hsFields.Add("txtCLABE", {"CLABE", "", "V"})
        hsFields.Add("cbTipoRegimen", {"idTipoRegimen", "M", "V"})
        hsFields.Add("txtNumSeguridadSocial", {"NumSeguridadSocial", "", "V"})
        hsFields.Add("cbDepartamento", {"idDepartamento", "", "V"})
        hsFields.Add("cbBanco", {"idBanco", "", "V"})
        hsFields.Add("txtFechaInicioRelLaboral", {"FechaInicioRelLaboral", "", "D"})
        hsFields.Add("txtPuesto", {"Puesto", "", "V"})
        hsFields.Add("cbTipoContrato", {"idTipoContrato", "", "V"})
        hsFields.Add("cbTipoJornada", {"idTipoJornada", "", "V"})
        hsFields.Add("cbRiesgoPuesto", {"idRiesgoPuesto", "", "V"})
        hsFields.Add("txtPrecioSalarioBaseCotApor", {"SalarioBaseCotApor", "", "V"})
        hsFields.Add("txtPrecioSalarioDiarioIntegrado", {"SalarioDiarioIntegrado", "", "V"})
        hsFields.Add("txteMail", {"eMail", "", "V"})
        hsFields.Add("cbEstatus", {"Estatus", "M", "V"})
        hsFields.Add("cbPlantillaRecibo", {"idPlantillaRecibo", "M", "V"})

        hsFields.Add("txtClavePais", {"ClavePais", "M", "V"})
        hsFields.Add("txtClaveEstado", {"ClaveEstado", "M", "V"})
        hsFields.Add("cbSindicalizado", {"Sindicalizado", "M", "V"})
        hsFields.Add("cbClaveEntFed", {"ClaveEntFed", "M", "V"})
        hsFields.Add("cbRegistroPatronal", {"RegistroPatronal", "", "V"})
        hsFields.Add("txtRfcPatronOrigen", {"RfcPatronOrigen", "", "V"})

        ' Reset after the fills, because populating the combos could otherwise leave the form
        ' marked as changed.
        HuboCambios = False
        ' The search is triggered while cargando is still True, and the flag is cleared only
        ' afterward.
        btnBuscar.PerformClick()
        cargando = False
    End Sub


End Class
