' Handles the main MDI window's menu clicks and runs a full SQL Server backup of the working
' database. Each item opens a catalog, report or operation screen, either as an MDI child or as a
' modal dialog. Child screens use the forms' default instances and get this window as MdiParent
' before Show, so clicking an item again raises the window that is already open. Dialog screens
' are created new on each click and block the main window until they close. Several shortcut items
' open a screen only while a matching main menu item is visible, so they follow the visibility the
' menu was given. The backup and the messages read the connection string, database name,
' application path and company name from ModuleGenerales.
Imports Telerik.WinControls
Imports System.IO
Imports ClassCFDiv33
Imports System.Net.Mail
Imports System.ServiceProcess
Imports System.Runtime.InteropServices
Imports Ionic.Utils.Zip
Imports ClassDatos
Imports ClassCFDi_RALNEZO_V32
Imports System.Data.SqlClient
Partial Public Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Holds the text last typed into the Ctrl+U prompt. It is overwritten on each prompt and kept
    ''' after the check, so it carries the latest entry until the next one.
    ''' </summary>
    Dim PASS As String

    ''' <summary>
    ''' Opens the screen that links several invoices to a commission agent as a maximized MDI child.
    ''' MdiParent has to be set before Show so the window opens inside this form rather than as a
    ''' separate top-level window.
    ''' </summary>
    Private Sub rmenuComisionistaAsociarMultiplesFactura_Click(sender As System.Object, e As System.EventArgs) Handles rmenuComisionistaAsociarMultiplesFactura.Click
        frmAsociarMultiplesFacturaComisionista.MdiParent = Me
        frmAsociarMultiplesFacturaComisionista.BringToFront()
        frmAsociarMultiplesFacturaComisionista.WindowState = FormWindowState.Maximized
        frmAsociarMultiplesFacturaComisionista.Show()
    End Sub

    ''' <summary>
    ''' Uses the default instance of frmProductos, so repeated clicks raise the one open products
    ''' window instead of creating another. RadMenuItem56 opens this same instance.
    ''' </summary>
    Private Sub RadMenuItem17_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem17.Click
        frmProductos.MdiParent = Me
        frmProductos.BringToFront()
        frmProductos.WindowState = FormWindowState.Maximized
        frmProductos.Show()
    End Sub

    ''' <summary>
    ''' Opens the same window as rmenuCatalogoAlmacenes, but this path also maximizes it. Because
    ''' the instance is shared, the window keeps whichever state it was last given while it stays
    ''' open.
    ''' </summary>
    Private Sub RadMenuItem18_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem18.Click
        frmAlmacenes.MdiParent = Me
        frmAlmacenes.BringToFront()
        frmAlmacenes.WindowState = FormWindowState.Maximized
        frmAlmacenes.Show()
    End Sub

    Private Sub RadMenuItem19_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem19.Click
        frmTransferenciasAlmacen.MdiParent = Me
        frmTransferenciasAlmacen.BringToFront()
        frmTransferenciasAlmacen.WindowState = FormWindowState.Maximized
        frmTransferenciasAlmacen.Show()
    End Sub

    ''' <summary>
    ''' Unlike the MDI children, the point of sale container is a new modal window created on each
    ''' click and centered on the screen. The main window is blocked until it closes.
    ''' </summary>
    Private Sub rmenuPuntoVentaVentas_Click(sender As System.Object, e As System.EventArgs) Handles rmenuPuntoVentaVentas.Click
        'Principal Punto de Venta
        Dim frmContenedorPuntoVenta As New frmContenedorPuntoVenta

        frmContenedorPuntoVenta.StartPosition = FormStartPosition.CenterScreen
        frmContenedorPuntoVenta.ShowDialog()

        ' A form shown with ShowDialog is not disposed when it closes. The reference is dropped
        ' and a collection is forced as soon as the dialog returns, so the window is reclaimed
        ' then rather than at some later collection.
        frmContenedorPuntoVenta = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' KeyData includes the modifier keys, so the case matches only Ctrl+U with no Shift or Alt
    ''' held. Any other key release is ignored.
    ''' </summary>
    Private Sub frmPrincipal_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            Case Keys.Control Or Keys.U
                'Se agrego este cuadro para saber mi password por si me piden el acceso a los catalogos
                Dim InBox As New InputBoxExForm("Mostrar Usuarios", True, "Usuarios", "", MessageBoxIcon.Warning, Color.AliceBlue,
                                                Color.Red,
                                                Me.Font, 390, 390)

                ' ShowDialog blocks until the prompt closes. The typed text is read from
                ' DefaultResponse before Dispose is called on the prompt.
                InBox.ShowDialog()
                PASS = InBox.DefaultResponse
                InBox.Dispose()
                ' Only the exact text of the ClaveUsuarios setting in the program's config opens the
                ' users screen. Any other entry, including an empty one, shows the error instead.
                If String.Equals(PASS, System.Configuration.ConfigurationManager.AppSettings("ClaveUsuarios")) Then
                    ' The users screen is a new modal dialog each time, so nothing from an earlier
                    ' session of it carries over.
                    Dim frmU As New frmUsuarios
                    frmU.StartPosition = FormStartPosition.CenterScreen
                    frmU.ShowDialog()
                Else
                    datos.ShowErrorMessage("Contraseña incorrecta.", ModuleGenerales.DatosEmpresa.Nombre)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Lets the user pick a folder, then asks the SQL Server instance to write a full backup of the
    ''' configured database there. It returns nothing; success, an error or a cancellation is only
    ''' reported to the user in a message.
    ''' </summary>
    Public Sub Respaldar()
        Dim cmd As SqlCommand
        Dim sqlconn As New SqlConnection(ModuleGenerales.StringConection)

        Dim fullPathToFile As String = ""
        Dim result As System.Windows.Forms.DialogResult
        With Me.FolderBrowserDialog1
            ' Reset clears the description, selected path and other settings left from an earlier
            ' use of the dialog before they are set again.
            .Reset()
            .Description = " Seleccionar carpeta  "
            .ShowNewFolderButton = True



            ' The default Respaldo folder under the application path is created first so the
            ' dialog can open with it preselected. It is created even if the user then picks
            ' another folder or cancels.
            If Not (Directory.Exists(ModuleGenerales.RutaAplicacion + "Respaldo\")) Then
                Directory.CreateDirectory(ModuleGenerales.RutaAplicacion + "Respaldo\")
            End If

            .SelectedPath = ModuleGenerales.RutaAplicacion + "Respaldo\"

            result = .ShowDialog
            If result = Windows.Forms.DialogResult.OK Then
                ' The disk path is opened by the SQL Server service, not by this program, so the
                ' folder must exist and be writable on the server machine. It is the same folder
                ' the user picked only when the server runs on this computer. For example, folder
                ' C:\App\Respaldo and database ixdaTo give C:\App\Respaldo\ixdaTo.bak. A later
                ' backup to the same folder reuses that name.
                fullPathToFile = .SelectedPath & "\" & ModuleGenerales.NombreDatabase & ".bak"
                ' The connection is opened only after the user accepts a folder, so cancelling
                ' never touches the database.
                sqlconn.Open()
                Try

                    cmd = New SqlCommand
                    cmd.Connection = sqlconn
                    ' A timeout of zero lets the command wait without limit. A backup of a large
                    ' database can run far longer than the default 30 second command timeout.
                    cmd.CommandTimeout = 0
                    ' INIT overwrites the backup sets already in the target file instead of
                    ' appending, so the file holds only the newest copy. NOSKIP makes the server
                    ' check the existing sets' expiration before overwriting. NOFORMAT keeps the
                    ' file's media header, and STATS = 10 emits a progress message every ten
                    ' percent.
                    cmd.CommandText =
                        "BACKUP DATABASE @NombreDatabase TO DISK =  @Ruta WITH INIT ,  NOUNLOAD, Name = @Nombre,  NOSKIP ,  STATS = 10,  NOFORMAT;"
                    ' The database name, file path and backup set name are passed as parameters
                    ' rather than built into the statement text. For a database named Ventas, the
                    ' set is named Ventas.bak, the same text as the file name.
                    cmd.Parameters.AddWithValue("@NombreDatabase", ModuleGenerales.NombreDatabase)
                    cmd.Parameters.AddWithValue("@Ruta", fullPathToFile)
                    cmd.Parameters.AddWithValue("@Nombre", ModuleGenerales.NombreDatabase & ".bak")
                    cmd.ExecuteNonQuery()

                    ' Reached only when ExecuteNonQuery returns without throwing, so the message
                    ' names the path the server wrote to.
                    datos.ShowMessage("Respaldo realizado con exito en " & fullPathToFile, ModuleGenerales.DatosEmpresa.Nombre)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, ModuleGenerales.DatosEmpresa.Nombre, MessageBoxButtons.OK,
                                    MessageBoxIcon.Error)
                Finally
                    ' Finally closes the connection on both success and failure, so a failed
                    ' backup does not leave it open.
                    sqlconn.Close()

                End Try
            Else
                ' Cancelling or closing the folder dialog ends here with no file written.
                datos.ShowErrorMessage("Respaldo cancelado por el usuario", ModuleGenerales.DatosEmpresa.Nombre)


            End If


            .Dispose()


        End With

    End Sub

    Private Sub frmPrincipal_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles _
        Me.FormClosing

    End Sub

    ''' <summary>
    ''' The cash movements screen opens as a non-maximized MDI child at whatever size it had, unlike
    ''' the products or clients windows.
    ''' </summary>
    Private Sub rmenuPuntoVentaMovimientosCaja_Click(sender As System.Object, e As System.EventArgs) Handles _
        rmenuPuntoVentaMovimientosCaja.Click
        frmOperacionesCaja.MdiParent = Me
        frmOperacionesCaja.BringToFront()
        frmOperacionesCaja.Show()
    End Sub

    ''' <summary>
    ''' Wired to rmenuPuntoVentaCorteZ despite its name, so it opens the point of sale Z cut screen.
    ''' </summary>
    Private Sub rmenuPuntoVentaReporteFechaUsuario_Click(sender As System.Object, e As System.EventArgs) Handles _
        rmenuPuntoVentaCorteZ.Click
        frmCorteZPuntoVenta.MdiParent = Me
        frmCorteZPuntoVenta.BringToFront()
        frmCorteZPuntoVenta.Show()
    End Sub

    ''' <summary>
    ''' Wired to rmenuDentalOrdenesTrabajo, so it opens the dental work orders screen.
    ''' </summary>
    Private Sub RadMenuItem20_Click(sender As System.Object, e As System.EventArgs) Handles rmenuDentalOrdenesTrabajo.Click
        frmDentalOrdenesTrabajo.MdiParent = Me
        frmDentalOrdenesTrabajo.BringToFront()
        frmDentalOrdenesTrabajo.Show()
    End Sub

#Region "Base De Datos Nomina 3.3"

    ''' <summary>
    ''' Each payroll catalog in this region opens its form's default instance as an MDI child, so
    ''' clicking an item again raises the catalog that is already open.
    ''' </summary>
    Private Sub RadMenuItem46_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem46.Click
        frmNominaTipoJornada.MdiParent = Me
        frmNominaTipoJornada.BringToFront()
        frmNominaTipoJornada.Show()
    End Sub

    Private Sub RadMenuItem45_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem45.Click
        frmNominaTipoContrato.MdiParent = Me
        frmNominaTipoContrato.BringToFront()
        frmNominaTipoContrato.Show()
    End Sub

    Private Sub RadMenuItem47_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem47.Click
        frmNominaTipoRegimen.MdiParent = Me
        frmNominaTipoRegimen.BringToFront()
        frmNominaTipoRegimen.Show()
    End Sub

    Private Sub RadMenuItem30_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem30.Click
        frmNominaPeriodicidadPago.MdiParent = Me
        frmNominaPeriodicidadPago.BringToFront()
        frmNominaPeriodicidadPago.Show()
    End Sub

    Private Sub RadMenuItem44_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem44.Click
        frmNominaRiesgoPuesto.MdiParent = Me
        frmNominaRiesgoPuesto.BringToFront()
        frmNominaRiesgoPuesto.Show()
    End Sub

    Private Sub RadMenuItem29_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem29.Click
        frmNominaDepartamento.MdiParent = Me
        frmNominaDepartamento.BringToFront()
        frmNominaDepartamento.Show()
    End Sub

    ''' <summary>
    ''' Employees is the only screen in this region opened maximized.
    ''' </summary>
    Private Sub rmenuNominaEmpleados_Click(sender As System.Object, e As System.EventArgs) Handles rmenuNominaEmpleados.Click
        frmEmpleados.MdiParent = Me
        frmEmpleados.BringToFront()
        frmEmpleados.WindowState = FormWindowState.Maximized
        frmEmpleados.Show()
    End Sub

    Private Sub rmenuCatalogosCondicionesPago_Click(sender As System.Object, e As System.EventArgs) Handles rmenuCatalogosCondicionesPago.Click
        frmCondicionesPago.MdiParent = Me
        frmCondicionesPago.BringToFront()
        frmCondicionesPago.Show()
    End Sub

    Private Sub rmenuCatalogosUnidadesMedida_Click(sender As System.Object, e As System.EventArgs) Handles rmenuCatalogosUnidadesMedida.Click
        frmUnidadMedida.MdiParent = Me
        frmUnidadMedida.BringToFront()
        frmUnidadMedida.Show()
    End Sub

    Private Sub rmenuCatalogosFamilias_Click(sender As System.Object, e As System.EventArgs) Handles rmenuCatalogosFamilias.Click
        frmTipoProducto.MdiParent = Me
        frmTipoProducto.BringToFront()
        frmTipoProducto.Show()
    End Sub

    Private Sub RadMenuItem48_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem48.Click
        frmNominaTipoPercepcion.MdiParent = Me
        frmNominaTipoPercepcion.BringToFront()
        frmNominaTipoPercepcion.Show()
    End Sub

    Private Sub RadMenuItem49_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem49.Click
        frmNominaTipoDeduccion.MdiParent = Me
        frmNominaTipoDeduccion.BringToFront()
        frmNominaTipoDeduccion.Show()
    End Sub

    Private Sub RadMenuItem50_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem50.Click
        frmNominaTipoIncapacidad.MdiParent = Me
        frmNominaTipoIncapacidad.BringToFront()
        frmNominaTipoIncapacidad.Show()
    End Sub

    Private Sub rmenuNominaReporteFechaPago_Click(sender As System.Object, e As System.EventArgs) Handles rmenuNominaReporteFechaPago.Click
        frmReporteNominaFechaPago.MdiParent = Me
        frmReporteNominaFechaPago.BringToFront()
        frmReporteNominaFechaPago.Show()
    End Sub

    ''' <summary>
    ''' Starts a program kept in the application folder. The file name is appended with no
    ''' separator, so RutaAplicacion is expected to end in one, as the backup folder path in
    ''' Respaldar also assumes.
    ''' </summary>
    Private Sub rmenuRemoto_Click(sender As System.Object, e As System.EventArgs) Handles rmenuRemoto.Click
        EjecutarPrograma(RutaAplicacion & "TeamViewer.exe")
    End Sub

    Private Sub RadMenuItem51_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem51.Click
        frmPlantillaRecibos.MdiParent = Me
        frmPlantillaRecibos.BringToFront()
        frmPlantillaRecibos.Show()
    End Sub

    Private Sub RadMenuItem52_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem52.Click
        frmReporteNominaCanceladosFechaPago.MdiParent = Me
        frmReporteNominaCanceladosFechaPago.BringToFront()
        frmReporteNominaCanceladosFechaPago.Show()
    End Sub

#End Region


    ''' <summary>
    ''' The states, notary property types and countries catalogs open as non-maximized MDI children
    ''' from their default instances.
    ''' </summary>
    Private Sub rmenuCatalogoEntidadFederativa_Click(sender As System.Object, e As System.EventArgs) Handles rmenuCatalogoEntidadFederativa.Click
        frmEntidadesFederativas.MdiParent = Me
        frmEntidadesFederativas.BringToFront()
        frmEntidadesFederativas.Show()
    End Sub

    Private Sub rmenuCatalogoTipoInmueble_Click(sender As System.Object, e As System.EventArgs) Handles rmenuCatalogoTipoInmueble.Click
        frmNotariaTipoInmueble.MdiParent = Me
        frmNotariaTipoInmueble.BringToFront()
        frmNotariaTipoInmueble.Show()
    End Sub

    Private Sub rmenuCatalogoPaises_Click(sender As System.Object, e As System.EventArgs) Handles rmenuCatalogoPaises.Click
        frmPaises.MdiParent = Me
        frmPaises.BringToFront()
        frmPaises.Show()
    End Sub


    ''' <summary>
    ''' The notary data, time clock, bank accounts, account movement printing and account transfer
    ''' screens each open as a new, centered modal dialog. Each one blocks the main window until it
    ''' closes.
    ''' </summary>
    Private Sub rmenuDatosNotario_Click(sender As System.Object, e As System.EventArgs) Handles rmenuDatosNotario.Click
        Dim frmDatosNotario As New frmDatosNotario
        frmDatosNotario.StartPosition = FormStartPosition.CenterScreen
        frmDatosNotario.ShowDialog()
    End Sub


    Private Sub RadMenuItem53_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem53.Click
        Dim frmChecador As New frmChecador
        frmChecador.StartPosition = FormStartPosition.CenterScreen
        frmChecador.ShowDialog()
    End Sub

    Private Sub RadMenuItem60_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem60.Click
        Dim frmCuentas As New frmCuentasBancos
        frmCuentas.StartPosition = FormStartPosition.CenterScreen
        frmCuentas.ShowDialog()
    End Sub

    Private Sub RadMenuItem61_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem61.Click
        Dim frm As New frmImprimirMovimientosCuentaBancos
        frm.StartPosition = FormStartPosition.CenterScreen
        frm.ShowDialog()
    End Sub

    Private Sub RadMenuItem62_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem62.Click
        Dim frmTransferencias As New frmTransferenciasCuentasBanco
        frmTransferencias.StartPosition = FormStartPosition.CenterScreen
        frmTransferencias.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shortcut that opens clients only while RadMenuItem1 is visible, so hiding that main menu
    ''' item also disables this shortcut. While the item is hidden, the click does nothing.
    ''' </summary>
    Private Sub RadMenuItem55_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem55.Click
        If Me.RadMenuItem1.Visibility = Telerik.WinControls.ElementVisibility.Visible Then
            frmClientes.MdiParent = Me
            frmClientes.BringToFront()
            frmClientes.WindowState = FormWindowState.Maximized
            frmClientes.Show()
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rule against RadMenuItem17, whose own handler opens this same products
    ''' instance.
    ''' </summary>
    Private Sub RadMenuItem56_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem56.Click
        If Me.RadMenuItem17.Visibility = Telerik.WinControls.ElementVisibility.Visible Then
            frmProductos.MdiParent = Me
            frmProductos.BringToFront()
            frmProductos.WindowState = FormWindowState.Maximized
            frmProductos.Show()
        End If
    End Sub

    ''' <summary>
    ''' Opens the CFDI period report only if rmenuReporteCFDIPeriodo is visible; otherwise the click
    ''' does nothing.
    ''' </summary>
    Private Sub RadMenuItem58_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem58.Click
        If Me.rmenuReporteCFDIPeriodo.Visibility = Telerik.WinControls.ElementVisibility.Visible Then
            frmReporteCFDiPeriodo.MdiParent = Me
            frmReporteCFDiPeriodo.BringToFront()
            frmReporteCFDiPeriodo.Show()
        End If
    End Sub

    ''' <summary>
    ''' Picks one invoice screen by checking three menu items in a fixed order. It opens the CFDI
    ''' 3.3 invoice if rmenuOperacionesCFDiv33 is visible, otherwise the restaurant one, otherwise
    ''' the notary one. If two are visible, the first wins; if none is, nothing opens.
    ''' </summary>
    Private Sub RadMenuItem57_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem57.Click
        If Me.rmenuOperacionesCFDiv33.Visibility = Telerik.WinControls.ElementVisibility.Visible Then
            frmFactura33.MdiParent = Me
            frmFactura33.BringToFront()
            frmFactura33.Show()
        ElseIf Me.rmenuOperacionesRestaurant33.Visibility = Telerik.WinControls.ElementVisibility.Visible Then
            frmFacturaRestaurant33.MdiParent = Me
            frmFacturaRestaurant33.BringToFront()
            frmFacturaRestaurant33.Show()
        ElseIf Me.rmenuOperacionesNotaria33.Visibility = Telerik.WinControls.ElementVisibility.Visible Then
            frmFacturaNotaria33.MdiParent = Me
            frmFacturaNotaria33.BringToFront()
            frmFacturaNotaria33.Show()
        End If
    End Sub

    Private Sub RadMenuItem64_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem64.Click
        frmReporteVentasComisionista.MdiParent = Me
        frmReporteVentasComisionista.BringToFront()
        frmReporteVentasComisionista.Show()
    End Sub

    ''' <summary>
    ''' Shown modally from its default instance with no MdiParent, so it opens as a separate window
    ''' and blocks the main window until it closes.
    ''' </summary>
    Private Sub rMenuProductosCostoInventariosFamilia_Click(sender As System.Object, e As System.EventArgs) Handles rMenuProductosCostoInventariosFamilia.Click
        frmCostoInventarioFamilia.BringToFront()
        frmCostoInventarioFamilia.ShowDialog()
    End Sub

    Private Sub rmenuBancoChequesTransito_Click(sender As System.Object, e As System.EventArgs) Handles rmenuBancoChequesTransito.Click
        frmChequesTransito.MdiParent = Me
        frmChequesTransito.BringToFront()
        frmChequesTransito.Show()
    End Sub

    Private Sub rmenuCatalogosGiroComercial_Click(sender As System.Object, e As System.EventArgs) Handles rmenuCatalogosGiroComercial.Click
        frmGiroComercial.MdiParent = Me
        frmGiroComercial.BringToFront()
        frmGiroComercial.Show()
    End Sub

    Private Sub rmenuCatalogoAlmacenes_Click(sender As System.Object, e As System.EventArgs) Handles rmenuCatalogoAlmacenes.Click
        frmAlmacenes.MdiParent = Me
        frmAlmacenes.BringToFront()
        frmAlmacenes.Show()
    End Sub

    Private Sub rmenuCatalogoCategoriasServicioCliente_Click(sender As System.Object, e As System.EventArgs) Handles rmenuCatalogoCategoriasServicioCliente.Click
        frmCategoriaClienteObservacioneso.MdiParent = Me
        frmCategoriaClienteObservacioneso.BringToFront()
        frmCategoriaClienteObservacioneso.Show()
    End Sub

    ''' <summary>
    ''' Billetes is used through its default instance, like the other child forms, so a second click
    ''' raises the open window.
    ''' </summary>
    Private Sub RadMenuItem68_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem68.Click
        Billetes.MdiParent = Me
        Billetes.BringToFront()
        Billetes.Show()
    End Sub

    ''' <summary>
    ''' Wired to rmenuGraficaIngresos, so it creates a new sales statistics print dialog on each
    ''' click.
    ''' </summary>
    Private Sub RadMenuItem72_Click(sender As System.Object, e As System.EventArgs) Handles rmenuGraficaIngresos.Click
        Dim frmImprimirEstadisticasVentas As New frmImprimirEstadisticasVentas
        frmImprimirEstadisticasVentas.StartPosition = FormStartPosition.CenterScreen
        frmImprimirEstadisticasVentas.ShowDialog()
    End Sub

    ''' <summary>
    ''' The general, maximum, minimum, negative stock, family summary and product movement reports
    ''' open as MDI children from their default instances. A report left open keeps its current
    ''' contents when its item is clicked again.
    ''' </summary>
    Private Sub RadMenuItem83_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem83.Click
        frmReporteInventariosInventarioGeneral.MdiParent = Me
        frmReporteInventariosInventarioGeneral.BringToFront()
        frmReporteInventariosInventarioGeneral.Show()
    End Sub

    Private Sub RadMenuItem84_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem84.Click
        frmReporteInventariosMaximo.MdiParent = Me
        frmReporteInventariosMaximo.BringToFront()
        frmReporteInventariosMaximo.Show()
    End Sub

    Private Sub RadMenuItem85_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem85.Click
        frmReporteInventariosMinimo.MdiParent = Me
        frmReporteInventariosMinimo.BringToFront()
        frmReporteInventariosMinimo.Show()
    End Sub

    Private Sub RadMenuItem86_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem86.Click
        frmReporteInventariosNegativos.MdiParent = Me
        frmReporteInventariosNegativos.BringToFront()
        frmReporteInventariosNegativos.Show()
    End Sub

    Private Sub RadMenuItem87_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem87.Click
        frmResumenPorFamilia.MdiParent = Me
        frmResumenPorFamilia.BringToFront()
        frmResumenPorFamilia.Show()
    End Sub

    Private Sub RadMenuItem88_Click(sender As System.Object, e As System.EventArgs) Handles RadMenuItem88.Click
        frmReporteMovimientoProductos.MdiParent = Me
        frmReporteMovimientoProductos.BringToFront()
        frmReporteMovimientoProductos.Show()
    End Sub

End Class
