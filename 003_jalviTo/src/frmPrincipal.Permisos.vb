' Sets up the main MDI window after login and decides which menu entries each user and company can
' see. On load it fixes the thread's number format and shows the login dialog. It then collapses
' the menu tree through InHabilitaMenus and reopens only the entries whose Tag matches a tagMenu
' row that AplicarPermiso reads for the user. Company and configuration flags are applied after
' that, so they can hide or rename entries whatever the permissions say. The remaining handlers
' open child forms inside this window, and the exit entry asks for confirmation and can run a
' backup first.
Imports System.Data.SqlClient
Imports System.Threading

Partial Public Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Runs the whole startup sequence. The order matters: login first, then collapse every menu,
    ''' then grant by permission, then apply company and configuration overrides.
    ''' </summary>
    Private Sub frmPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The CultureInfo(name) constructor can pick up the user's regional overrides. Forcing
            ' "." as the decimal separator and "," as the group separator keeps numeric and
            ' currency parsing and formatting on this thread the same on every machine.
            Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-MX")
            Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator = "."
            Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyGroupSeparator = ","
            Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = "."
            Thread.CurrentThread.CurrentCulture.NumberFormat.NumberGroupSeparator = ","

            frmLogin.ShowDialog()
            ' End stops the process at once, without closing forms, when the login dialog returns
            ' without setting Logged.
            If Not Logged Then End

            Me.WindowState = FormWindowState.Maximized
            ' The user name is appended to whatever text the label already holds.
            RadLabelElement1.Text += UsuarioNombre
            Me.Text = MensajeTimbresPrincipal(DatosEmpresa.esDEMO)
            ' Every menu entry must be collapsed before AplicarPermiso runs, because that method
            ' only ever sets entries to Visible. Without this step, entries the user lacks rights
            ' to would stay shown.
            InHabilitaMenus()
            AplicarPermiso(idUsuario)

            'Deshabilita menu
            If DatosEmpresa.RFC = "AAA010101AAA" And DatosEmpresa.esDEMO = "NO" Then

                ' For this RFC (outside demo mode), the permission result is discarded again. The
                ' whole RadMenu1 is hidden and only configuration, exit and company data stay
                ' reachable.
                InHabilitaMenus()
                RadMenu1.Visible = False
                rMenuConfiguracion.Visibility = Telerik.WinControls.ElementVisibility.Visible
                rMenuSalir.Visibility = Telerik.WinControls.ElementVisibility.Visible
                rmenuDatosEmpresa.Visibility = Telerik.WinControls.ElementVisibility.Visible
            End If

            If DatosEmpresa.esDEMO <> "NO" Then
                rmenuRespaldo.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            End If

            ' Both panel entries copy the visibility of an already-permissioned report entry. They
            ' therefore appear exactly when the user was granted that report.
            rmenuPanelCuentasCobrar.Visibility = rmenuReporteCobranza.Visibility
            rmenuPanelCuentasPagar.Visibility = rmenuContabComprasCuentasPagar.Visibility
            If DatosEmpresa.RFC <> "BBB020202BB2" Then rmenuFacturaMasivaGAS.Visibility = Telerik.WinControls.ElementVisibility.Collapsed

            ' This RFC swaps the standard quotes and customer orders entries for the glass-quote
            ' and offcut-product variants. Every other company gets the opposite.
            If DatosEmpresa.RFC = "CCC030303CC3" Then
                rmenuCotizaciones.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                rmenuClientePedidos.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            Else
                rmenuCotizacionesCristal.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                rmenuProductosPedaceria.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            End If

            If DatosUsuario.AgregarFamilias = "0" Then
                rmenuCatalogosFamilias.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            End If

            If ContaConfiguracion.GYM = "0" Then
                rmenuGYM.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            End If

            If ContaConfiguracion.Premium = "0" Then
                rmenuSolicitudCancelacionEmitidas.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                rmenuSolicitudCancelacionRecibidas.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            End If

            ' With obras control enabled, quotes are relabelled as budgets ("Presupuestos"), both
            ' in the menu entry and in its period report.
            If ContaConfiguracion.ControlObras = "0" Then
                rmenuControlObras.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            Else
                rmenuControlObras.Visibility = Telerik.WinControls.ElementVisibility.Visible
                rmenuCotizaciones.Text = "Presupuestos"
                rmenuContabCotizacionesPeriodo.Text = "Presupuestos por período"
            End If


            If ContaConfiguracion.ModuloRestaurante = "0" Then
                rmenuComandero.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                rmenuCatalogosRestaurante.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                rmenuReportesRestaurant.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            End If

            If ContaConfiguracion.ProductosWEB = "0" Then
                rmenuExportarProductosWEB.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                rmenuExportarClientesWEB.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                rmenuActualizarExistenciasPedidosWEB.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            End If

            ' One menu group is reused. For transport companies it is renamed and its work-order
            ' entry is hidden; otherwise the three transport-only entries are hidden instead.
            If ContaConfiguracion.esTransportista = "1" Then
                rmenuDental.Text = "Transportista"
                rmenuDentalOrdenesTrabajo.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            Else
                rmenuTransportistaOperadores.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                rmenuTransporteOrdenesCompra.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                rmenuTransporteUnidades.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            End If

            ' Not binds after the comparison, so this reads as "point of sale and the user type is
            ' not 1". Only type 1 users keep the users menu on point-of-sale companies.
            If DatosEmpresa.EsPuntoVenta = "1" And Not idTipoUsuario = 1 Then
                rmenuUsuarios.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            End If

            If ContaConfiguracion.ModuloVehicular = "0" Then
                rmenuVehicular.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
            Else
                rmenuVehicular.Visibility = Telerik.WinControls.ElementVisibility.Visible
                rmenuVehicularHologramas.Visibility = Telerik.WinControls.ElementVisibility.Visible
                rmenuVehicularReportes.Visibility = Telerik.WinControls.ElementVisibility.Visible
            End If

            If ContaConfiguracion.AutoFactura = "0" Then
                ' Hidden, unlike Collapsed, keeps the element's layout space in the menu while not
                ' drawing it.
                rmenuOtrosAutofactura.Visibility = Telerik.WinControls.ElementVisibility.Hidden
            End If

            If ContaConfiguracion.ModuloRestaurante = "0" Then
                Me.BackgroundImage = My.Resources.Resources.Syberia
            Else
                Me.BackgroundImage = My.Resources.Resources.LogoeFactRestaurantes
            End If

            If DatosEmpresa.RFC <> "DDD040404DD4" Then
                MenuConsumoFinkok.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                rmenuComisionistaPanel.Visibility = Telerik.WinControls.ElementVisibility.Hidden
            End If

            ' Users with no linked vendor (idVendedor "0") lose RadMenuItem14.
            ' fnAlertaMetaVendedor is still called for everyone.
            If DatosUsuario.idVendedor = "0" Then RadMenuItem14.Visibility = Telerik.WinControls.ElementVisibility.Hidden
            fnAlertaMetaVendedor()

        Catch ex As Exception
            ' Any exception stops the remaining setup steps but leaves the form open. The control
            ' loop below still runs.
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Only controls that can be assigned to ctlMDI's type get the AliceBlue back colour. Every
        ' other control throws InvalidCastException on the assignment and is skipped silently.
        For Each ctl As Control In Controls
            Try
                ctlMDI = ctl
                ctlMDI.BackColor = Color.AliceBlue
            Catch exc As InvalidCastException
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Collapses the top-level entries of rmenuPrincipal and two levels of children beneath them.
    ''' Any deeper levels are left as they were.
    ''' </summary>
    Sub InHabilitaMenus()
        For Each Item As Telerik.WinControls.UI.RadMenuItem In rmenuPrincipal.Items
            If Item.HasChildren = True Then
                For Each ItemS1 As Telerik.WinControls.UI.RadMenuItem In Item.Items
                    ItemS1.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                    If ItemS1.HasChildren = True Then
                        For Each ItemS2 As Telerik.WinControls.UI.RadMenuItem In ItemS1.Items
                            ItemS2.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
                        Next
                    End If
                Next
            End If
            Item.Visibility = Telerik.WinControls.ElementVisibility.Collapsed
        Next
    End Sub

    ''' <summary>
    ''' Reads the user's granted tagMenu values and makes visible every menu entry, at any of the
    ''' three levels that InHabilitaMenus collapses, whose Tag equals one of them. For example, rows
    ''' 5 and 12 reveal every entry tagged 5 or 12. With no rows, nothing is revealed.
    ''' </summary>
    Public Sub AplicarPermiso(ByVal idUser As Integer)
        Using cnn As New SqlClient.SqlConnection(StringConection)
            Try
                Using cmd As New SqlClient.SqlCommand
                    With cmd
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 makes the command wait without limit for the stored
                        ' procedure.
                        .CommandTimeout = 0
                        .CommandText = "SPUsuarioPermisos"
                        .Parameters.AddWithValue("@idUser", idUser)
                        .Connection = cnn
                        .Connection.Open()
                        Dim ret As Integer
                        Using dr As SqlDataReader = .ExecuteReader()
                            While dr.Read()
                                ' Each row triggers a full walk of the menu tree, so one granted
                                ' tag can reveal several entries that share it.
                                ret = dr("tagMenu")
                                For Each Item As Telerik.WinControls.UI.RadMenuItem In rmenuPrincipal.Items
                                    If Item.HasChildren = True Then
                                        For Each ItemS1 As Telerik.WinControls.UI.RadMenuItem In Item.Items
                                            ' Tag is converted implicitly to Integer. An empty Tag
                                            ' becomes 0, while a non-numeric Tag throws, which
                                            ' lands in the Catch and leaves the remaining rows
                                            ' unapplied.
                                            Dim tag As Integer = ItemS1.Tag
                                            If tag = ret Then ItemS1.Visibility = Telerik.WinControls.ElementVisibility.Visible
                                            If ItemS1.HasChildren = True Then
                                                For Each ItemS2 As Telerik.WinControls.UI.RadMenuItem In ItemS1.Items
                                                    Dim tag2 As Integer = ItemS2.Tag
                                                    If tag2 = ret Then ItemS2.Visibility = Telerik.WinControls.ElementVisibility.Visible
                                                Next
                                            End If
                                        Next
                                    End If
                                    Dim tag0 As Integer = Item.Tag
                                    If tag0 = ret Then Item.Visibility = Telerik.WinControls.ElementVisibility.Visible
                                Next


                            End While
                        End Using
                    End With
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' The Using block would also dispose the connection; this only closes it early
                ' when the reader loop ended while it was open.
                If cnn.State = ConnectionState.Open Then cnn.Close()
            End Try
        End Using
    End Sub

    Private Sub rMenuSalir_Click(sender As Object, e As EventArgs) Handles rMenuSalir.Click
        ' When DesdeInicializar is set, the exit entry does nothing at all.
        If Not DesdeInicializar Then
            Dim rs As DialogResult
            rs = MsgBox("¿Desea cerrar el sistema?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Salir")
            If rs = DialogResult.Yes Then
                ' Val reads the leading number of the setting, so an empty or non-numeric value
                ' gives 0 and skips the backup prompt. The backup runs only if vRespaldar is true
                ' once the dialog has closed.
                If Val(DatosEmpresa.MostrarMensajeRespaldo) = 1 Then
                    frmRespaldar.ShowDialog()
                    If vRespaldar Then Respaldar()
                End If
                Me.Close()
            End If
        End If
    End Sub

    Private Sub rMenuAcerca_Click(sender As Object, e As EventArgs) Handles rMenuAcerca.Click
        frmChat.Show()
    End Sub

    ''' <summary>
    ''' Like most handlers below, this reuses the form's default instance: it is attached to this
    ''' MDI window, raised and shown. A second click brings back the same instance rather than
    ''' opening a new one.
    ''' </summary>
    Private Sub rmenuDatosEmpresa_Click(sender As Object, e As EventArgs) Handles rmenuDatosEmpresa.Click
        frmDatosGeneralesEmpresa.MdiParent = Me
        frmDatosGeneralesEmpresa.BringToFront()
        frmDatosGeneralesEmpresa.Show()
    End Sub

    Private Sub rmenuSelloLlave_Click(sender As Object, e As EventArgs) Handles rmenuSelloLlave.Click
        frmEmpresaCertificado.MdiParent = Me
        frmEmpresaCertificado.BringToFront()
        frmEmpresaCertificado.Show()
    End Sub

    Private Sub rmenuFolios_Click(sender As Object, e As EventArgs) Handles rmenuFolios.Click
        frmEmpresaFolios.MdiParent = Me
        frmEmpresaFolios.BringToFront()
        frmEmpresaFolios.Show()
    End Sub

    Private Sub rmenuUsuarios_Click(sender As Object, e As EventArgs) Handles rmenuUsuarios.Click
        frmUsuarios.MdiParent = Me
        frmUsuarios.BringToFront()
        frmUsuarios.Show()
    End Sub

    Private Sub rmenuContabComprasPeriodo_Click(sender As Object, e As EventArgs) Handles rmenuContabComprasPeriodo.Click
        frmReporteComprasPeriodo.MdiParent = Me
        frmReporteComprasPeriodo.BringToFront()
        frmReporteComprasPeriodo.Show()
    End Sub

    Private Sub rmenuContabComprasCuentasPagar_Click(sender As Object, e As EventArgs) Handles rmenuContabComprasCuentasPagar.Click
        frmReporteComprasPorPagar.MdiParent = Me
        frmReporteComprasPorPagar.BringToFront()
        frmReporteComprasPorPagar.Show()
    End Sub

    Private Sub rmenuContabComprasPagos_Click(sender As Object, e As EventArgs) Handles rmenuContabComprasPagos.Click
        frmReportePagos.MdiParent = Me
        frmReportePagos.BringToFront()
        frmReportePagos.Show()
    End Sub

    Private Sub rmenuContabCotizacionesPeriodo_Click(sender As Object, e As EventArgs) Handles rmenuContabCotizacionesPeriodo.Click
        frmReporteCotizacionesPeriodo.MdiParent = Me
        frmReporteCotizacionesPeriodo.BringToFront()
        frmReporteCotizacionesPeriodo.Show()
    End Sub

    Private Sub rmenuTimbres_Click(sender As Object, e As EventArgs) Handles rmenuTimbres.Click
        frmEmpresaTimbres.MdiParent = Me
        frmEmpresaTimbres.BringToFront()
        frmEmpresaTimbres.Show()
    End Sub

    Private Sub RadMenuItem2_Click(sender As Object, e As EventArgs) Handles rmenuCotizaciones.Click
        frmCotizaciones.MdiParent = Me
        frmCotizaciones.BringToFront()
        frmCotizaciones.Show()
    End Sub

    ''' <summary>
    ''' Catalog forms such as clients are also maximized inside the MDI area before being shown.
    ''' </summary>
    Private Sub RadMenuItem1_Click(sender As Object, e As EventArgs) Handles RadMenuItem1.Click
        frmClientes.MdiParent = Me
        frmClientes.BringToFront()
        frmClientes.WindowState = FormWindowState.Maximized
        frmClientes.Show()
    End Sub

    Private Sub RadMenuItem3_Click(sender As Object, e As EventArgs) Handles RadMenuItem3.Click
        frmProveedores.MdiParent = Me
        frmProveedores.BringToFront()
        frmProveedores.WindowState = FormWindowState.Maximized
        frmProveedores.Show()
    End Sub

    Private Sub RadMenuItem4_Click(sender As Object, e As EventArgs) Handles RadMenuItem4.Click
        frmCompras.MdiParent = Me
        frmCompras.BringToFront()
        frmCompras.Show()
    End Sub

    Private Sub RadMenuItem5_Click(sender As Object, e As EventArgs) Handles RadMenuItem5.Click
        frmOrdenCompra.MdiParent = Me
        frmOrdenCompra.BringToFront()
        frmOrdenCompra.Show()
    End Sub

    Private Sub rmenuComisionistaCatalogo_Click(sender As Object, e As EventArgs) Handles rmenuComisionistaCatalogo.Click
        frmComisionista.MdiParent = Me
        frmComisionista.BringToFront()
        frmComisionista.WindowState = FormWindowState.Maximized
        frmComisionista.Show()
    End Sub

    Private Sub rmenuComisionistaAsociarFactura_Click(sender As Object, e As EventArgs) Handles rmenuComisionistaAsociarFactura.Click
        ' Unlike the default-instance handlers, this builds a new form on each click, with three
        ' empty strings as constructor arguments. Repeated clicks therefore open separate windows.
        Dim f As New frmAsociarFacturaComisionista("", "", "")
        f.MdiParent = Me
        f.BringToFront()
        f.WindowState = FormWindowState.Maximized
        f.Show()
    End Sub
    Private Sub RadMenuItem7_Click(sender As Object, e As EventArgs) Handles RadMenuItem7.Click
        ' A new report form is created on every click, with 0 passed to its constructor. It is
        ' maximized inside the MDI area like the commission forms around it.
        Dim f As New frmReporteComisionesGeneradas(0)
        f.MdiParent = Me
        f.BringToFront()
        f.WindowState = FormWindowState.Maximized
        f.StartPosition = FormStartPosition.CenterScreen
        f.Show()
    End Sub

    Private Sub RadMenuItem9_Click(sender As Object, e As EventArgs) Handles RadMenuItem9.Click
        ' The paid and pending commission reports reuse their default instances. Reopening them
        ' shows the existing window maximized.
        frmReporteComisionesPagadas.MdiParent = Me
        frmReporteComisionesPagadas.BringToFront()
        frmReporteComisionesPagadas.WindowState = FormWindowState.Maximized
        frmReporteComisionesPagadas.Show()
    End Sub

    Private Sub RadMenuItem8_Click(sender As Object, e As EventArgs) Handles RadMenuItem8.Click
        frmReporteComisionesPorPagar.MdiParent = Me
        frmReporteComisionesPorPagar.BringToFront()
        frmReporteComisionesPorPagar.WindowState = FormWindowState.Maximized
        frmReporteComisionesPorPagar.Show()
    End Sub

    Private Sub RadMenuItem13_Click(sender As Object, e As EventArgs) Handles RadMenuItem13.Click
        ' The commission payment report follows the same default-instance pattern, maximized
        ' within this window.
        frmReportePagoComisiones.MdiParent = Me
        frmReportePagoComisiones.BringToFront()
        frmReportePagoComisiones.WindowState = FormWindowState.Maximized
        frmReportePagoComisiones.Show()
    End Sub


End Class
