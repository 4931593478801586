Imports System.Data.SqlClient

''' <summary>
''' Module members of the sales forms (quotes, customer orders, commission agents, collections):
''' the name filters of the customer and product searches, the quote print format, the user's own
''' outgoing mail account and the plain message box of the item editors.
''' </summary>
Partial Module ModuleGenerales

    ''' <summary>Condición SQL que exige cada palabra del texto en el nombre del cliente (C.Nombre).</summary>
    Public Function fnDameFiltroBusquedaNombreCliente(ByVal vTexto As String) As String
        Return fnFiltroPalabrasVEN("C.Nombre", vTexto)
    End Function

    ''' <summary>Condición SQL que exige cada palabra del texto en el nombre del producto (P.Producto).</summary>
    Public Function fnDameFiltroBusquedaNombreProducto(ByVal vTexto As String) As String
        Return fnFiltroPalabrasVEN("P.Producto", vTexto)
    End Function

    ''' <summary>"(campo like '%a%' and campo like '%b%')" for the words a, b of the text; apostrophes are doubled.</summary>
    Private Function fnFiltroPalabrasVEN(ByVal vCampo As String, ByVal vTexto As String) As String
        Dim vCondiciones As New List(Of String)
        For Each vPalabra As String In vTexto.Trim.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            vCondiciones.Add(vCampo & " like '%" & vPalabra.Replace("'", "''") & "%'")
        Next
        If vCondiciones.Count = 0 Then Return "1=1"
        Return "(" & String.Join(" and ", vCondiciones) & ")"
    End Function

    ''' <summary>The standard quote report; the two companies with their own layout are chosen by frmImprimirCotizacion.</summary>
    Public Function FormatoCotizaciones() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Return New crCotizacion
    End Function

    ''' <summary>
    ''' The signed-in user's own mail account (UsuarioMail), in the slots of arrEmpresaMail: 1 sender,
    ''' 2 host, 3 port, 4 SSL flag, 5 user, 6 password, 7 message. A user without one gets empty slots,
    ''' and the mail forms then send through the company's account.
    ''' </summary>
    Public ReadOnly Property arrUsuarioMail As String()
        Get
            Dim vMail() As String = {"", "", "", "0", "0", "", "", ""}
            Using cn As New SqlConnection(StringConection)
                Using cmd As New SqlCommand("SELECT DireccionCorreo, SMTPHost, SMTPPort, HabilitarSSL, Usuario, Contrasena, Mensaje FROM UsuarioMail WHERE idUsuario = @idUsuario", cn)
                    cmd.Parameters.AddWithValue("@idUsuario", Val(idUsuario))
                    cn.Open()
                    Using dr As SqlDataReader = cmd.ExecuteReader
                        If dr.Read Then
                            For i As Integer = 0 To 6
                                vMail(i + 1) = If(IsDBNull(dr(i)), vMail(i + 1), CStr(dr(i)))
                            Next
                        End If
                    End Using
                End Using
            End Using
            Return vMail
        End Get
    End Property

    ''' <summary>The next quote number of the company (quotes and glass quotes share it): the highest one used plus one.</summary>
    Public Function fnTraerNumeroCotizacion(ByVal idEmp As Object) As Integer
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT ISNULL(MAX(NumeroCotizacion),0) + 1 FROM Cotizaciones WHERE idEmpresa = @idEmpresa", cnn)
                cmd.Parameters.AddWithValue("@idEmpresa", Val(idEmp))
                cnn.Open()
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>The currency's id, name and abbreviation (Monedas); empty for an unknown one.</summary>
    Public Function fnDatosMonedaVEN(ByVal idMon As Object) As String()
        Dim arrMon() As String = {"", "", "", ""}
        Using cnn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT idMoneda, Descripcion, Abreviatura FROM Monedas WHERE idMoneda = @idMon", cnn)
                cmd.Parameters.AddWithValue("@idMon", Val(idMon))
                cnn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        For i As Integer = 0 To 2
                            arrMon(i) = If(IsDBNull(dr(i)), "", CStr(dr(i)))
                        Next
                    End If
                End Using
            End Using
        End Using
        Return arrMon
    End Function

    ''' <summary>An information message with the company name as its title.</summary>
    Public Sub ShowMessageLocal(ByVal Mensaje As String, ByVal Titulo As String)
        MessageBox.Show(Mensaje, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Module
