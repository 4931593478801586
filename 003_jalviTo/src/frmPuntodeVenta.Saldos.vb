' Gives the point-of-sale form two figures read from SQL Server: how many days a customer's oldest
' open income invoice has been pending, and a user's cash-register balance from a database
' function. Each helper opens its own connection, runs one parameterized scalar query and rethrows
' any error after closing.
Imports Telerik.WinControls.UI
Imports Telerik.WinControls

Imports ClassDatos.dtCliente

Imports System.Security.Cryptography
Imports ThoughtWorks.QRCode
Imports ClassCFDi_RALNEZO_V32.ServicioFiel

Imports System.Math
Imports ClassCFDiv33

Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Days the customer's oldest unpaid income invoice has been open. Returns 0 when there is none;
    ''' a failing query raises its exception to the caller.
    ''' </summary>
    Private Function fnDiasVencidos(ByVal idCli As String) As Integer

        Using cnn As New SqlClient.SqlConnection(StringConection)
            cnn.Open()

            Using cmd = cnn.CreateCommand

                Dim vstrSql As String = ""

                cmd.Connection = cnn

                Try
                    ' An invoice counts while its total exceeds the amount collected, its status
                    ' is 'A' and its document type is 'ingreso'. The maximum DATEDIFF picks the
                    ' oldest one, so open invoices from 10 and 45 days ago give 45.
                    cmd.CommandText = "select  isNull(max(DATEDIFF(day, fecha, getdate())),0) from facturas F, Tipodocumento TD with (NOLOCK) Where (Total - dbo.fnFacturaTotalCobrado(idfactura) >0) and Estatus ='A' And F.idTipoDocumento=TD.idTipodocumento and TD.Tipocomprobante ='ingreso' AND idCliente = @idCliente"
                    cmd.Parameters.AddWithValue("@idCliente", idCli)

                    ' The scalar comes back as an Object and is converted implicitly to Integer.
                    Return cmd.ExecuteScalar

                Catch ex As Exception
                    Throw
                Finally
                    If cnn.State = ConnectionState.Open Then cnn.Close()
                End Try
            End Using
        End Using
    End Function


    ''' <summary>
    ''' Returns the cash-register balance for one user as a Double, and raises any query error to
    ''' the caller.
    ''' </summary>
    Private Function fnSaldoEnCaja(ByVal idUSU As String) As Double

        Using cnn As New SqlClient.SqlConnection(StringConection)
            cnn.Open()

            Using cmd = cnn.CreateCommand

                Dim vstrSql As String = ""

                cmd.Connection = cnn

                Try
                    ' isNull turns a NULL from the function into 0.
                    cmd.CommandText = "select  isNull(dbo.fnSaldoenCaja(@idUsuario),0)  "
                    cmd.Parameters.AddWithValue("@idUsuario", idUSU)

                    Return cmd.ExecuteScalar

                Catch ex As Exception
                    Throw
                Finally
                    If cnn.State = ConnectionState.Open Then cnn.Close()
                End Try
            End Using
        End Using
    End Function


End Class
