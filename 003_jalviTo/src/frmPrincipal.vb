' Partial definition of the main window, a rounded ShapedForm that holds the menu items for the
' application's modules and a routine that makes sure the SQL Server Windows service is running.
' The menu fields are only declared here. The service routine takes the instance name from
' NombreServicioSQL, maps it to a Windows service name and reads that service's status. If the
' service cannot be found, it ends the program. If the service is stopped or stopping, it starts
' it.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Diagnostics
Imports System.Environment
Imports ClassDatos
Imports ClassDatos.dminstancia
Imports ClassDatos.dminstancia.tcDatosBases
Imports ClassCFDi
Imports System.Timers
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Web
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports Microsoft.Win32
Imports System.ServiceProcess
Partial Public Class frmPrincipal
    Inherits Telerik.WinControls.UI.ShapedForm

#Region "Menu Restaurant"
    ''' <summary>
    ''' WithEvents lets Handles clauses in this partial class attach to the events of each of these
    ''' menu items.
    ''' </summary>
    Friend WithEvents rmenuRestaurantModificadores As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuRestaurantAPP As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuReportesRestaurant As Telerik.WinControls.UI.RadMenuItem
#End Region

#Region "Menu Pendiente Cobro APP"
    Friend WithEvents rmenuPendienteCobroAPP As Telerik.WinControls.UI.RadMenuItem
#End Region

#Region "Menu Cobros realizados APP"
    Friend WithEvents rmenuCobrosrealizadosAPP As Telerik.WinControls.UI.RadMenuItem
#End Region


#Region "Menu Reportes Vendedor & Comision vs Familia"
    Friend WithEvents rmenuReportesVendedorComisionFamilia As Telerik.WinControls.UI.RadMenuItem
#End Region

#Region "Menu Categoria Productos"
    Friend WithEvents RadMenuItem12 As Telerik.WinControls.UI.RadMenuItem
#End Region

#Region "Menu Territorio"
    Friend WithEvents RadMenuItem14 As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Menú Otros Autofactura"
    Friend WithEvents rmenuOtrosAutofactura As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Menú Comisionista"
    Friend WithEvents rmenuComisionistaPanel As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Menu Existencias en ceros"
    Friend WithEvents rmenuExistenciaCeros As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Compras Mensuales Proveedor"
    Friend WithEvents rmenuProveedoresComprasMensuales As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Vendedores VS Productos Comision"
    Friend WithEvents rmenuVendedoresProductosComision As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Ventas Para Rutas"
    Friend WithEvents rmenuVentasParaRutas As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Menu FABRICA"
    Friend WithEvents rmenuProductosFabrica As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuProductosFabricaPlantillas As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents rmenuProductosFabricaCreacion As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Menu Panel de Cuentas por Cobrar"
    Friend WithEvents rmenuPanelCuentasCobrar As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Menu Panel de Cuentas por Pagar"
    Friend WithEvents rmenuPanelCuentasPagar As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Menu Asignar Obras"
    Friend WithEvents rmenuObraAsignarObra As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Menu Mejores Clientes"
    Friend WithEvents rmenuClientesMejoresClientes As Telerik.WinControls.UI.RadMenuItem
#End Region
#Region "Menu GYM"
    Friend WithEvents rmenuGYM As Telerik.WinControls.UI.RadMenuItem
#End Region

    Private cont As Integer = 0
    Public vRespaldar As Boolean = False
    Private MensajeBloqueo As String = ""
    Private MyApp As New System.Diagnostics.ProcessStartInfo("Notepad")

    Public Sub New()
        ' The shape and border are set before InitializeComponent, so any value the designer code
        ' assigns to the same properties replaces these.
        Me.Shape = New RoundRectShape(12)
        Me.BorderColor = System.Drawing.Color.Gray
        Me.BorderWidth = 0
        InitializeComponent()
    End Sub

    Private Sub VerificarStatusServicioSQL()
        Dim NombreServicio As String = NombreServicioSQL
        Dim sc As ServiceController
        Dim NombreInstancia As String
        Dim Estado As String
        Dim Partes() As String
        ' NombreServicioSQL may contain a backslash, e.g. "PC\SQLEXPRESS" gives
        ' "MSSQL$SQLEXPRESS"; without one it names the default instance, "MSSQLSERVER".
        Partes = NombreServicio.Split("\"c)
        ' Only the second segment is used, so "A\B\C" gives "MSSQL$B" and anything after the
        ' second backslash is ignored.
        If Partes.Length > 1 Then
            NombreInstancia = "MSSQL$" & Partes(1)
        Else
            NombreInstancia = "MSSQLSERVER"
        End If
        ' Creating the controller does not look up the service; the lookup happens when Status is
        ' first read, so the Try wraps that read rather than the constructor.
        sc = New ServiceController(NombreInstancia)
        Try
            Estado = sc.Status.ToString
        Catch ex As Exception
            ' End stops the whole process at once, so no later startup step runs and form closing
            ' events are not raised.
            MsgBox("Service not found. It is probably not installed. [exception=" & ex.Message & "]", MsgBoxStyle.OkOnly)
            End
        End Try
        ' A service that is still stopping is waited on until it has stopped, then started.
        If sc.Status.Equals(ServiceControllerStatus.Stopped) Or sc.Status.Equals(ServiceControllerStatus.StopPending) Then
            Try
                ' When the service is already Stopped this wait returns immediately; for
                ' StopPending it blocks for up to 30 seconds and throws on timeout.
                sc.WaitForStatus(ServiceControllerStatus.Stopped, TimeSpan.FromSeconds(30))
                ' A failed start, for example from missing rights, and a timeout in either wait
                ' both land in the Catch below.
                sc.Start()
                ' The UI thread waits at most 30 seconds for the service to report Running.
                sc.WaitForStatus(ServiceControllerStatus.Running, TimeSpan.FromSeconds(30))
                ' The status is read after the wait, so the message reports the state the service
                ' actually reached.
                MsgBox("The service is now " & sc.Status.ToString, MsgBoxStyle.OkOnly)
            Catch ex As Exception
                ' Unlike the not-found case, this path only reports the error and returns, so the
                ' program keeps running without a started service.
                MsgBox("Error in starting the service: " & ex.Message, MsgBoxStyle.OkOnly)
            End Try
        End If
    End Sub

End Class
