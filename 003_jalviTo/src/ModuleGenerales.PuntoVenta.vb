Imports System.Data.SqlClient

''' <summary>
''' Punto de venta, caja, recargas y restaurante: los valores que un diálogo deja y la pantalla
''' que lo abrió lee (cobro, edición de artículo, mesas).
''' </summary>
Partial Module ModuleGenerales
    ' Cobro del ticket (frmCobroPuntoVenta): los pagos capturados y si el cobro se completó.
    Public PagoTicket() As TPagoTicket = {}
    Public PagoCorrecto As Boolean
    ' Guardar sin imprimir el ticket.
    Public vSoloGuardar As Boolean
    ' Cobro de una recarga (frmCobroRecarga).
    Public PagoRecarga() As TPagoRecarga = {}
    Public PagoRecargaCorrecto As Boolean
    ' Lo que deja el diálogo de edición de un artículo (punto de venta y comandero).
    Public NuevoPrecio As Decimal
    Public nuevaCantidad As Decimal
    Public nuevoPorientoDescuento As Decimal
    Public nuevoObservacionCuentaDetalle As String = ""
    Public EditarArticulo As Boolean
    ' Ticket que se factura desde el punto de venta mientras frmFactura33 está abierto.
    Public ld_idFacturaDesdePuntoVenta As String = ""
    ' Restaurante: el mesero en turno y lo que dejan los diálogos de la mesa.
    Public DatosMesero As New TMesero
    Public vCantidadPersonas As Integer
    Public cierrame As Boolean
    Public DesdeComanda As Boolean
    Public ObservacionConceptoComanda As String = ""
    Public vidProductoComplemento As Integer
    Public vidProductoModificador As Integer
    ' Recargas: lo que deja la captura de la referencia de un pago de servicio.
    Public RecargaReferencia As String = ""
    Public RecargaImporte As Double
    ' Cantidad de un producto en la captura táctil (frmCantidadProductos).
    Public vCantidadProductos As Double
    ' Recargas: la cuenta de la empresa en el servicio (SERVICIOS_Configuracion).
    Public DatosRecargas As New TRecargas

    ''' <summary>Cuenta de recargas de la empresa: la llave y el nip con que se consulta el servicio.</summary>
    Public Class TRecargas
        Public Property KeyUsuario As String = ""
        Public Property nipUsuario As String = ""
        Public Property ReportarCompraKEY As String = ""
        Public Property Registrado As Boolean
    End Class

    ''' <summary>Carga en DatosRecargas la cuenta que la empresa registró (SERVICIOS_Configuracion por idSYBERIA).</summary>
    Public Function fnDatosRecargas() As TRecargas
        DatosRecargas = New TRecargas
        Using cn As New SqlConnection(StringConeccionTAyServicios)
            Using cm As New SqlCommand("Select top 1 KeyUsuario, nipUsuario, ReportarCompraKEY from SERVICIOS_Configuracion where idSYBERIA = @idSYBERIA order by idConfiguracion desc", cn)
                cm.Parameters.AddWithValue("@idSYBERIA", Val(DatosEmpresa.idSYBERIA))
                cn.Open()
                Using dr As SqlDataReader = cm.ExecuteReader
                    If dr.Read Then
                        DatosRecargas.KeyUsuario = dr("KeyUsuario").ToString
                        DatosRecargas.nipUsuario = dr("nipUsuario").ToString
                        DatosRecargas.ReportarCompraKEY = dr("ReportarCompraKEY").ToString
                        DatosRecargas.Registrado = True
                    End If
                End Using
            End Using
        End Using
        Return DatosRecargas
    End Function

    ''' <summary>Carga en DatosMesero los permisos del mesero (RestaurantMeseros).</summary>
    Public Function fnDatosMesero(ByVal vidMesero As Object) As TMesero
        Dim vMesero As New TMesero
        Using cn As New SqlConnection(StringConection)
            Using cm As New SqlCommand("Select idMesero, isnull(PuedeCobrar,0) as PuedeCobrar, isnull(EditarArticulo,0) as EditarArticulo, isnull(EliminarArticulo,0) as EliminarArticulo, isnull(Administrador,0) as Administrador, isnull(PuedeImprimirCuenta,0) as PuedeImprimirCuenta from RestaurantMeseros where idMesero = @idMesero", cn)
                cm.Parameters.AddWithValue("@idMesero", vidMesero)
                cn.Open()
                Using dr As SqlDataReader = cm.ExecuteReader
                    If dr.Read Then
                        vMesero.idMesero = dr("idMesero").ToString
                        vMesero.PuedeCobrar = dr("PuedeCobrar").ToString
                        vMesero.EditarArticulo = dr("EditarArticulo").ToString
                        vMesero.EliminarArticulo = dr("EliminarArticulo").ToString
                        vMesero.Administrador = dr("Administrador").ToString
                        vMesero.PuedeImprimirCuenta = dr("PuedeImprimirCuenta").ToString
                    End If
                End Using
            End Using
        End Using
        DatosMesero = vMesero
        Return vMesero
    End Function
End Module
