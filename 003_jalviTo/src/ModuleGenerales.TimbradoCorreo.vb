Imports System.Data.SqlClient

Partial Module ModuleGenerales

#Region "Timbrado y correo"

    ''' <summary>
    ''' The XML file of the document being stamped; each stamping screen sets it before loading the file.
    ''' </summary>
    Public cfdiBase As String = ""

    ''' <summary>
    ''' The company's mail settings (EmpresaMail): 1 sender, 2 host, 3 port, 4 SSL flag, 5 user,
    ''' 6 password, 7 HTML body. Every slot is "" until fnDatosEmpresaMail reads the row.
    ''' </summary>
    Public arrEmpresaMail() As String = {"", "", "", "0", "0", "", "", ""}

    ''' <summary>
    ''' Withholding certificates are kept under the program folder, beside ArchivosXMLRetenciones.
    ''' </summary>
    Public ReadOnly Property RutaArchivosRetenciones As String
        Get
            Return RutaAplicacion & "ArchivosXMLRetenciones\"
        End Get
    End Property

    ''' <summary>
    ''' Reads the company's mail row into arrEmpresaMail and returns it; a company without a row
    ''' leaves every slot empty.
    ''' </summary>
    Public Function fnDatosEmpresaMail(ByVal idEmpresa As Integer) As String()
        Dim vMail() As String = {"", "", "", "0", "0", "", "", ""}
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT DireccionCorreo, SMTPHost, SMTPPort, HabilitarSSL, Usuario, Contrasena, Mensaje FROM EmpresaMail WHERE idEmpresa = @idEmpresa", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", idEmpresa)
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
        arrEmpresaMail = vMail
        Return vMail
    End Function

    ''' <summary>
    ''' The stamp package (EmpresaTimbres.idEmpresaTimbre) a new stamp is counted against: the
    ''' company's latest active package, while the stamp provider still reports stamps left.
    ''' 0 means no stamp can be used.
    ''' </summary>
    Public Function fnTimbreDisponible() As Integer
        If fnCantidadTimbresDisponibleWebService() <= 0 Then Return 0
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT TOP 1 idEmpresaTimbre FROM EmpresaTimbres WHERE idEmpresa = @idEmpresa AND ISNULL(Estatus,'A') = 'A' ORDER BY FechaCompra DESC, idEmpresaTimbre DESC", cn)
                cmd.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                cn.Open()
                Dim id As Object = cmd.ExecuteScalar
                Return If(id Is Nothing OrElse IsDBNull(id), 0, CInt(id))
            End Using
        End Using
    End Function

#End Region

End Module
