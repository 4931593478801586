''' <summary>
''' Factura varias notas de venta (documentos no CFD sin facturar) del mismo cliente: sus
''' renglones pasan a la factura y, al guardarla, las notas quedan facturadas.
''' </summary>
Public Class frmConvertirVariasNotaVenta33
    Inherits frmConvertirVariasCotizaciones33

    Public Sub New()
        MyBase.New()
        Me.Name = "frmConvertirVariasNotaVenta33"
        Me.Text = "Facturar notas de venta"
    End Sub

    Protected Overrides Function Consulta() As String
        Return "SELECT F.idFactura as id, F.idCliente, TD.TipoDocumento, F.Folio as Numero, F.Fecha, CL.Nombre as Cliente, F.Total FROM Facturas F JOIN TipoDocumento TD ON TD.idTipoDocumento = F.idTipoDocumento LEFT JOIN Cliente CL ON CL.idCliente = F.idCliente WHERE F.idEmpresa = @idEmpresa and isnull(TD.esCFD,0) = 0 and F.Estatus = 'A' and isnull(F.facturado,0) = 0 and F.Fecha between @FechaInicial and @FechaFinal ORDER BY F.Fecha"
    End Function

    Protected Overrides Sub Convertir(ByVal vFactura As Object, ByVal vIds As List(Of Integer))
        ' BuscarDetalles vacía el detalle antes de leer, así que los renglones de cada nota se
        ' juntan aquí y se vuelven a poner al final.
        Dim dgFactura As DataGridView = CType(fnValorMiembro(vFactura, "dgDetalle"), DataGridView)
        Dim vRenglones As New List(Of Object())
        For Each vId As Integer In vIds
            vFactura.BuscarDetalles(vId)
            For Each r As DataGridViewRow In dgFactura.Rows
                If r.IsNewRow Then Continue For
                Dim vValores(dgFactura.Columns.Count - 1) As Object
                For c As Integer = 0 To dgFactura.Columns.Count - 1
                    vValores(c) = r.Cells(c).Value
                Next
                vRenglones.Add(vValores)
            Next
        Next
        dgFactura.Rows.Clear()
        For Each vValores As Object() In vRenglones
            dgFactura.Rows.Add(vValores)
        Next
        vFactura.vidNotaVenta = vIds(0)
        vFactura.vidNotasDeVentaFacturar = "(" & String.Join(",", vIds) & ")"
    End Sub
End Class
