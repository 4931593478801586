Imports System.Data.SqlClient
Imports ClassDatos

''' <summary>
''' The clients' catalog: the grid lists the Cliente rows of the company, a row picked in the grid
''' loads into the fields of the Información and Otros datos pages, and Guardar inserts a new client
''' (strOptType empty) or updates the loaded one (strOptType "U"). Other forms open it as a search
''' dialog: they put an RFC in txtRFC before ShowDialog and read txtRFC and txtidCliente back.
''' </summary>
Partial Public Class frmClientes

    Protected strTableName As String = "Cliente"
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Keyed by control name: {column in Cliente, role, type, name of the tab page that holds the
    ''' control}, the form UpdateItemLocal reads. The combos are "M": each always holds a value,
    ''' its "0" entry when nothing is chosen.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Public HuboCambios As Boolean
    Private cargando As Boolean

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 0

        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    Private Sub frmClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cargando = True
        ' A calling form puts the RFC it searches for in txtRFC before ShowDialog.
        Dim rfcBuscado As String = txtRFC.Text
        btnExport.Enabled = CBool(DatosUsuario.ExportarExcel)
        FillEstatus(cbEstatus)
        FillPais(cbPais)
        FillEstados(cbEstado, cbPais.SelectedValue)
        FillComisionista(cbComisionista)
        FillComisionista(cbComisionista2)
        FillNombreListaPrecios(cbesMayorista)
        FillGiroComercial(cbGiroComercial)
        FillFormaPago33(cbFormaPago)
        FillMetodoPago33(cbMetodoPago)
        FillCondicionesPago(cbCondicionesPago)
        FillusoCFDi(cbUsoCfdi, 13)
        FillCanal(cbCanal)

        Dim info As String = tabControlClientes.Name, otros As String = tabContolClientesOtrosDatos.Name
        hsFields.Clear()
        hsFields.Add("txtidCliente", {"idCliente", "KA", "N", info})
        hsFields.Add("txtidEmpresa", {"idEmpresa", "M", "N", info})
        hsFields.Add("txtNombre", {"Nombre", "M", "V", info})
        hsFields.Add("txtRFC", {"RFC", "M", "V", info})
        hsFields.Add("cbEstatus", {"Estatus", "M", "V", info})
        For Each campo As String In {"Calle", "NumeroExterior", "NumeroInterior", "Colonia", "Localidad", "Referencia", "Municipio", "Estado", "Pais", "CodigoPostal", "ClavePais", "ClaveEstado", "Contacto", "Telefonos", "PaginaWeb", "ObservacionesCliente"}
            hsFields.Add("txt" & campo, {campo, "", "V", info})
        Next
        hsFields.Add("txtEmail", {"email", "", "V", info})
        hsFields.Add("txtidUsuario", {"idUsuario", "", "N", info})
        For Each campo As String In {"CodigoCliente", "CuentaContable", "NumCtaPago", "NumRegIdTrib", "DireccionEntrega", "CURP"}
            hsFields.Add("txt" & campo, {campo, "", "V", otros})
        Next
        For Each campo As String In {"SistemaWeb", "SistemaEscritorio", "SistemaGestion", "SistemaPtoVenta", "SyberiaCloud"}
            hsFields.Add("txt" & campo, {campo, "", "N", otros})
        Next
        hsFields.Add("txtFechaAlta", {"FechaAlta", "", "D", otros})
        hsFields.Add("txtFechaNacimiento", {"FechaNacimiento", "", "D", otros})
        hsFields.Add("txtPrecioLimiteCredito", {"LimiteCredito", "", "N", otros})
        hsFields.Add("txtPrecioDiasCredito", {"DiasCredito", "", "N", otros})
        hsFields.Add("txtPrecioPorcentajeDescuento", {"PorcentajeDescuento", "", "N", otros})
        hsFields.Add("cbComisionista", {"idComisionista", "M", "N", otros})
        hsFields.Add("cbComisionista2", {"idComisionista2", "M", "N", otros})
        hsFields.Add("cbesMayorista", {"isMayorista", "M", "N", otros})
        hsFields.Add("cbGiroComercial", {"idGiroComercial", "M", "N", otros})
        hsFields.Add("cbFormaPago", {"idFormaPago", "M", "V", otros})
        hsFields.Add("cbMetodoPago", {"idMetodoPago", "M", "V", otros})
        hsFields.Add("cbCondicionesPago", {"idCondicionesPago", "M", "N", otros})
        hsFields.Add("cbUsoCfdi", {"usoCFDi", "M", "V", otros})
        hsFields.Add("cbCanal", {"idCanal", "M", "N", otros})

        btnLimpiar.PerformClick()
        ' A single match is loaded at once.
        txtRFC.Text = rfcBuscado
        btnBuscar.PerformClick()
        If dgClientes.RowCount = 1 Then CargarFila(0)
        cargando = False
        HuboCambios = False
    End Sub

    Private Sub CargarFila(ByVal fila As Integer)
        Try
            cargando = True
            dgClientes.CurrentCell = dgClientes.Rows(fila).Cells("Nombre")
            dgClientes.Rows(fila).Selected = True
            FillControlsOnSelectRowLocal(dgClientes, hsFields, tbClientes)
            cbPais.SelectedValue = txtClavePais.Text
            FillEstados(cbEstado, cbPais.SelectedValue)
            cbEstado.SelectedValue = txtClaveEstado.Text
            FillusoCFDi(cbUsoCfdi, txtRFC.Text.Trim.Length)
            cbUsoCfdi.SelectedValue = dgClientes.Rows(fila).Cells("usoCFDi").Value.ToString
            Dim foto() As Byte = ExtraerFoto(CInt(txtidCliente.Text))
            ' A client with no photo comes back as the single byte 0x01.
            PictureFoto.Image = If(foto Is Nothing OrElse foto.Length <= 1, Nothing, Image.FromStream(New IO.MemoryStream(foto)))
            strOptType = "U"
            HuboCambios = False
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        Finally
            cargando = False
        End Try
    End Sub

    Private Sub dgClientes_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgClientes.CellClick
        If e.RowIndex >= 0 And e.ColumnIndex <> clMovimientos.Index Then CargarFila(e.RowIndex)
    End Sub

    Private Sub dgClientes_KeyUp(sender As Object, e As KeyEventArgs) Handles dgClientes.KeyUp
        Select Case e.KeyCode
            Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                If dgClientes.CurrentRow IsNot Nothing Then CargarFila(dgClientes.CurrentRow.Index)
        End Select
    End Sub

    Private Sub dgClientes_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgClientes.CellContentClick
        ' The frozen "Reportes" button column opens the client's documents and reports.
        If e.RowIndex >= 0 And e.ColumnIndex = clMovimientos.Index Then
            Dim frmR As New frmFacturasCliente(CInt(dgClientes.Rows(e.RowIndex).Cells("idCliente").Value), dgClientes.Rows(e.RowIndex).Cells("Nombre").Value.ToString)
            frmR.StartPosition = FormStartPosition.CenterScreen
            frmR.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Lists the company's clients whose name, RFC, code, phone, e-mail, street, colony, town,
    ''' postal code or contact contain what is typed in those boxes.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New System.Text.StringBuilder("SELECT idCliente,Nombre,RFC,CodigoCliente,Telefonos,email,Calle,NumeroExterior,NumeroInterior,Colonia,Localidad,Referencia,Municipio,Estado,Pais,CodigoPostal,Contacto,PaginaWeb,")
                sql.Append("idEmpresa,ISNULL(idUsuario,0) AS idUsuario,ISNULL(Estatus,'A') AS Estatus,ISNULL(ClavePais,'0') AS ClavePais,ISNULL(ClaveEstado,'0') AS ClaveEstado,ObservacionesCliente,CuentaContable,NumCtaPago,NumRegIdTrib,DireccionEntrega,CURP,")
                sql.Append("ISNULL(SistemaWeb,0) AS SistemaWeb,ISNULL(SistemaEscritorio,0) AS SistemaEscritorio,ISNULL(SistemaGestion,0) AS SistemaGestion,ISNULL(SistemaPtoVenta,0) AS SistemaPtoVenta,ISNULL(SyberiaCloud,0) AS SyberiaCloud,")
                sql.Append("CONVERT(varchar(10),FechaAlta,103) AS FechaAlta,CONVERT(varchar(10),FechaNacimiento,103) AS FechaNacimiento,ISNULL(LimiteCredito,0) AS LimiteCredito,ISNULL(DiasCredito,0) AS DiasCredito,ISNULL(Saldo,0) AS Saldo,ISNULL(PorcentajeDescuento,0) AS PorcentajeDescuento,")
                ' Missing keys come back as the "0" entry of each combo, so every combo has a value.
                sql.Append("ISNULL(idComisionista,0) AS idComisionista,ISNULL(idComisionista2,0) AS idComisionista2,ISNULL(isMayorista,0) AS isMayorista,ISNULL(idGiroComercial,0) AS idGiroComercial,ISNULL(idFormaPago,'0') AS idFormaPago,")
                sql.Append("ISNULL(idMetodoPago,'0') AS idMetodoPago,ISNULL(idCondicionesPago,0) AS idCondicionesPago,ISNULL(usoCFDi,'0') AS usoCFDi,ISNULL(idCanal,0) AS idCanal ")
                sql.Append("FROM Cliente WHERE idEmpresa = @idEmpresa")
                Dim parametros As New List(Of SqlParameter) From {New SqlParameter("@idEmpresa", DatosEmpresa.idEmpresa)}
                For Each campo As Control In New Control() {txtNombre, txtRFC, txtCodigoCliente, txtTelefonos, txtEmail, txtCalle, txtColonia, txtMunicipio, txtCodigoPostal, txtContacto}
                    If campo.Text.Trim.Length > 0 Then
                        Dim columna As String = hsFields(campo.Name)(0)
                        sql.Append(" AND ").Append(columna).Append(" LIKE @").Append(columna)
                        parametros.Add(New SqlParameter("@" & columna, "%" & campo.Text.Trim & "%"))
                    End If
                Next
                sql.Append(" ORDER BY Nombre")
                dgClientes.DataSource = datos.LoadDataSet(sql.ToString, parametros.ToArray, conn)
                For Each columna As DataGridViewColumn In dgClientes.Columns
                    columna.Visible = columna Is clMovimientos OrElse {"Nombre", "RFC", "CodigoCliente", "Telefonos", "email", "Calle", "Colonia", "Municipio", "Estado", "Contacto"}.Contains(columna.Name)
                Next
                dgClientes.Columns("Nombre").Width = 250
                dgClientes.ClearSelection()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgClientes, hsFields, New PaginasTab(tbClientes))
        ' Every combo is saved by its value, so each one goes back to its first entry.
        For Each lista As ComboBox In New ComboBox() {cbComisionista, cbComisionista2, cbesMayorista, cbGiroComercial, cbFormaPago, cbMetodoPago, cbCondicionesPago, cbUsoCfdi, cbCanal, cbPais}
            If lista.Items.Count > 0 Then lista.SelectedIndex = 0
        Next
        cbEstatus.SelectedValue = "A"
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtidUsuario.Text = idUsuario
        chkPublicoGeneral.Checked = False
        PictureFoto.Image = Nothing
        strOptType = String.Empty
        HuboCambios = False
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        ' The hidden flags are saved as 1 or 0 from their check boxes.
        txtSistemaWeb.Text = If(chkSistemaWeb.Checked, "1", "0")
        txtSistemaEscritorio.Text = If(chkSistemaEscritorio.Checked, "1", "0")
        txtSistemaGestion.Text = If(chkSistemaGestion.Checked, "1", "0")
        txtSistemaPtoVenta.Text = If(chkSistemaPtoVenta.Checked, "1", "0")
        txtSyberiaCloud.Text = If(chkSyberiaCloud.Checked, "1", "0")
        Try
            Using conn As New SqlConnection(StringConection)
                If Not datos.ValidateInfo(hsFields, New PaginasTab(tbClientes), String.Empty, DatosEmpresa.Nombre) Then Exit Sub
                If String.IsNullOrEmpty(strOptType) Then
                    txtidCliente.Text = "0"
                    ' A client saved without a code takes its RFC as the code.
                    If txtCodigoCliente.Text.Trim.Length = 0 Then txtCodigoCliente.Text = txtRFC.Text
                    datos.CreateItem(hsFields, strTableName, New PaginasTab(tbClientes), conn)
                    ' The search by the saved name and RFC lists the new client; the highest id is it.
                    Dim foto As Image = PictureFoto.Image
                    btnBuscar.PerformClick()
                    Dim nueva As Integer = 0
                    For i As Integer = 1 To dgClientes.RowCount - 1
                        If CInt(dgClientes.Rows(i).Cells("idCliente").Value) > CInt(dgClientes.Rows(nueva).Cells("idCliente").Value) Then nueva = i
                    Next
                    CargarFila(nueva)
                    PictureFoto.Image = foto
                Else
                    UpdateItemLocal(dgClientes, hsFields, strTableName, tbClientes, conn, DatosEmpresa.Nombre)
                End If
            End Using
            If PictureFoto.Image Is Nothing Then
                LimpiaFoto(CInt(txtidCliente.Text))
            Else
                Using imagen As New IO.MemoryStream
                    PictureFoto.Image.Save(imagen, Imaging.ImageFormat.Png)
                    ActualizaFoto(CInt(txtidCliente.Text), imagen.ToArray)
                End Using
            End If
            HuboCambios = False
            datos.ShowMessage("Cliente guardado correctamente.", DatosEmpresa.Nombre)
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Using conn As New SqlConnection(StringConection)
            If DeleteItemLocal(dgClientes, hsFields, strTableName, conn, DatosEmpresa.Nombre) = 1 Then btnLimpiar.PerformClick()
        End Using
    End Sub

    Private Sub btnExport_Click(sender As Object, e As EventArgs) Handles btnExport.Click
        ExportToXML(dgClientes)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Esc also lands here because btnCerrar is the CancelButton.
        If HuboCambios Then
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub btnGiroComercial_Click(sender As Object, e As EventArgs) Handles btnGiroComercial.Click
        Dim giro As Object = cbGiroComercial.SelectedValue
        Using catalogo As New frmGiroComercial
            catalogo.StartPosition = FormStartPosition.CenterScreen
            catalogo.ShowDialog()
        End Using
        FillGiroComercial(cbGiroComercial)
        cbGiroComercial.SelectedValue = giro
    End Sub

    Private Sub btnCanal_Click(sender As Object, e As EventArgs) Handles btnCanal.Click
        Dim canal As Object = cbCanal.SelectedValue
        Using catalogo As New frmCanal
            catalogo.StartPosition = FormStartPosition.CenterScreen
            catalogo.ShowDialog()
        End Using
        FillCanal(cbCanal)
        cbCanal.SelectedValue = canal
    End Sub

    Private Sub cbPais_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPais.SelectedIndexChanged
        ' Index 0 is the placeholder; picking it saves no country.
        If Not cargando Then
            FillEstados(cbEstado, cbPais.SelectedValue)
            txtPais.Text = If(cbPais.SelectedIndex > 0, cbPais.Text, "")
            txtClavePais.Text = If(cbPais.SelectedIndex > 0, cbPais.SelectedValue, "")
        End If
    End Sub

    Private Sub cbEstado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbEstado.SelectedIndexChanged
        ' Index 0 is the placeholder; picking it keeps the state saved before.
        If Not cargando AndAlso cbEstado.SelectedIndex > 0 Then
            txtEstado.Text = cbEstado.Text
            txtClaveEstado.Text = cbEstado.SelectedValue
        End If
    End Sub

    Private Sub chkPublicoGeneral_CheckedChanged(sender As Object, e As EventArgs) Handles chkPublicoGeneral.CheckedChanged
        ' The SAT's generic RFC for sales to the general public.
        If chkPublicoGeneral.Checked Then txtRFC.Text = "XAXX010101000"
    End Sub

    Private Sub txtRFC_Leave(sender As Object, e As EventArgs) Handles txtRFC.Leave
        ' The CFDI uses offered depend on the RFC: 12 characters is a company (persona moral).
        Dim uso As Object = cbUsoCfdi.SelectedValue
        FillusoCFDi(cbUsoCfdi, txtRFC.Text.Trim.Length)
        cbUsoCfdi.SelectedValue = If(uso, "0")
    End Sub

    Private Sub txtSistema_TextChanged(sender As Object, e As EventArgs) Handles txtSistemaWeb.TextChanged, txtSistemaEscritorio.TextChanged, txtSistemaGestion.TextChanged, txtSistemaPtoVenta.TextChanged, txtSyberiaCloud.TextChanged
        ' A loaded client shows its flags in the check boxes.
        chkSistemaWeb.Checked = txtSistemaWeb.Text = "1"
        chkSistemaEscritorio.Checked = txtSistemaEscritorio.Text = "1"
        chkSistemaGestion.Checked = txtSistemaGestion.Text = "1"
        chkSistemaPtoVenta.Checked = txtSistemaPtoVenta.Text = "1"
        chkSyberiaCloud.Checked = txtSyberiaCloud.Text = "1"
    End Sub

    Private Sub tbControlClienteUbicacion_Enter(sender As Object, e As EventArgs) Handles tbControlClienteUbicacion.Enter
        ' The client's address is shown on a map over the grid while the page is open.
        lbldireccion.Text = String.Join(", ", {txtCalle.Text & " " & txtNumeroExterior.Text, txtColonia.Text, txtCodigoPostal.Text, txtMunicipio.Text, txtEstado.Text, txtPais.Text}.Where(Function(parte) parte.Trim <> ""))
        WebBrowser1.Visible = True
        WebBrowser1.BringToFront()
        WebBrowser1.Navigate("https://www.google.com/maps?q=" & Uri.EscapeDataString(lbldireccion.Text))
    End Sub

    Private Sub tbControlClienteUbicacion_Leave(sender As Object, e As EventArgs) Handles tbControlClienteUbicacion.Leave
        WebBrowser1.Visible = False
    End Sub

    ''' <summary>
    ''' The Cliente columns an import sheet may fill: those the form saves.
    ''' </summary>
    Private Function ColumnasImportar() As IEnumerable(Of String)
        Return hsFields.Values.Where(Function(campo) campo(1) <> "KA").Select(Function(campo) campo(0)).Except({"idEmpresa", "idUsuario"})
    End Function

    Private Sub tbControlImportar_Enter(sender As Object, e As EventArgs) Handles tbControlImportar.Enter
        ' The sheet being imported is shown over the grid while the page is open.
        dgImportar.Visible = True
        dgImportar.BringToFront()
    End Sub

    Private Sub tbControlImportar_Leave(sender As Object, e As EventArgs) Handles tbControlImportar.Leave
        dgImportar.Visible = False
    End Sub

    Private Sub btnImportar_Click(sender As Object, e As EventArgs) Handles btnImportar.Click
        Try
            AbrirHojaImportar(dgImportar, lblRutaArchivoExcel)
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnGuardarImportar_Click(sender As Object, e As EventArgs) Handles btnGuardarImportar.Click
        Try
            Dim importados As Integer = GuardarHojaImportar(dgImportar, strTableName, ColumnasImportar(), New Dictionary(Of String, Object) From {{"idEmpresa", DatosEmpresa.idEmpresa}, {"idUsuario", idUsuario}})
            datos.ShowMessage(importados & " clientes importados.", DatosEmpresa.Nombre)
            btnBuscar.PerformClick()
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GuardarPlantillaImportar(ColumnasImportar())
    End Sub

    Private Sub Campos_TextChanged(sender As Object, e As EventArgs) Handles txtNombre.TextChanged, txtRFC.TextChanged, txtCodigoCliente.TextChanged, txtCalle.TextChanged, txtNumeroExterior.TextChanged, txtNumeroInterior.TextChanged, txtColonia.TextChanged, txtLocalidad.TextChanged, txtReferencia.TextChanged, txtMunicipio.TextChanged, txtEstado.TextChanged, txtPais.TextChanged, txtCodigoPostal.TextChanged
        If Not cargando Then HuboCambios = True
    End Sub

End Class
