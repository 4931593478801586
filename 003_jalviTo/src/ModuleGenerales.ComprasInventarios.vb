Imports System.Data.SqlClient

''' <summary>
''' Module members of the purchases and inventory forms: the family and subfamily picked for a
''' product that a supplier's XML brings new, the purchase print format, and the small query
''' helpers the purchase dialogs share.
''' </summary>
Partial Module ModuleGenerales

    ''' <summary>Family and subfamily chosen in frmBuscarFamilia for the next new product of a purchase.</summary>
    Public ld_idFamiliaNuevaCompra As String = "0"
    Public ld_idSubFamiliaNuevaCompra As String = "0"

    ''' <summary>
    ''' The purchase report chosen in the configuration (idFormatoCompra): 1 ticket, 2 with taxes,
    ''' anything else the standard format, as frmContaConfiguracion previews them.
    ''' </summary>
    Public Function FormatoCompra() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Select Case Val(ContaConfiguracion.idFormatoCompra)
            Case 1
                Return New crCompraTicket
            Case 2
                Return New crCompraConImpuestos
            Case Else
                Return New crCompra
        End Select
    End Function

    ''' <summary>The form of type T open last, such as the purchase whose line a series, lot, size or price dialog edits.</summary>
    Friend Function fnFormaAbierta(Of T As Form)() As T
        Dim f As T = Nothing
        For Each frm As Form In Application.OpenForms
            If TypeOf frm Is T Then f = CType(frm, T)
        Next
        Return f
    End Function

    ''' <summary>Runs a query with parameters given as name, value pairs and returns its rows.</summary>
    Friend Function fnConsultaINV(ByVal sql As String, ByVal ParamArray p() As Object) As DataTable
        Dim t As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand(sql, cn)
                For i As Integer = 0 To p.Length - 2 Step 2
                    cmd.Parameters.AddWithValue(CStr(p(i)), If(p(i + 1), DBNull.Value))
                Next
                Using da As New SqlDataAdapter(cmd)
                    da.Fill(t)
                End Using
            End Using
        End Using
        Return t
    End Function

    ''' <summary>Runs a statement with parameters given as name, value pairs and returns the first value it selects.</summary>
    Friend Function fnEjecutaINV(ByVal sql As String, ByVal ParamArray p() As Object) As Object
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand(sql, cn)
                For i As Integer = 0 To p.Length - 2 Step 2
                    cmd.Parameters.AddWithValue(CStr(p(i)), If(p(i + 1), DBNull.Value))
                Next
                cn.Open()
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Sets a product's stock to the quantity counted and logs the difference in AjusteExistencias
    ''' (Operacion 1 for an entry, -1 for an exit). Returns False when the count matches the stock.
    ''' </summary>
    Friend Function AjustarExistencia(ByVal idProducto As Integer, ByVal Conteo As Double, ByVal Observaciones As String) As Boolean
        Dim Existencia As Double = CDbl(fnEjecutaINV("SELECT ISNULL(Existencia,0) FROM Productos WHERE idProducto = @id", "@id", idProducto))
        Dim Diferencia As Double = Math.Round(Conteo - Existencia, 6)
        If Diferencia = 0 Then Return False
        fnEjecutaINV("UPDATE Productos SET Existencia = @Conteo WHERE idProducto = @id; " &
                     "INSERT INTO AjusteExistencias (idProducto, Fecha, Observaciones, Operacion, Cantidad, idUsuario, ExistenciaFinal) VALUES (@id, GETDATE(), @Observaciones, @Operacion, @Cantidad, @idUsuario, @Conteo)",
                     "@Conteo", Conteo, "@id", idProducto, "@Observaciones", Observaciones, "@Operacion", If(Diferencia > 0, 1, -1), "@Cantidad", Math.Abs(Diferencia), "@idUsuario", idUsuario)
        Return True
    End Function

End Module
