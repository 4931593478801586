Imports System.Data.SqlClient

''' <summary>
''' Lleva a la factura en captura los renglones de varias cotizaciones del mismo cliente que aún
''' no se facturan. Las otras conversiones (notas de venta, pedidos, factura global, consumo de
''' alimentos) heredan la lista y cambian la consulta y lo que se pasa a la factura.
''' </summary>
Public Class frmConvertirVariasCotizaciones33

    Public Sub New()
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    ''' <summary>Documentos que se pueden convertir: columnas id, idCliente y las que se muestran.</summary>
    Protected Overridable Function Consulta() As String
        Return "SELECT C.idCotizacion as id, C.idCliente, C.NumeroCotizacion as Numero, C.Fecha, isnull(CL.Nombre, C.NombreCliente) as Cliente, C.Total FROM Cotizaciones C LEFT JOIN Cliente CL ON CL.idCliente = C.idCliente WHERE C.idEmpresa = @idEmpresa and isnull(C.idFactura,0) = 0 and C.Fecha between @FechaInicial and @FechaFinal ORDER BY C.Fecha"
    End Function

    ''' <summary>Un solo cliente por factura: las conversiones por cliente lo exigen.</summary>
    Protected Overridable ReadOnly Property UnSoloCliente As Boolean
        Get
            Return True
        End Get
    End Property

    ''' <summary>Pasa a la factura los documentos elegidos.</summary>
    Protected Overridable Sub Convertir(ByVal vFactura As Object, ByVal vIds As List(Of Integer))
        For Each vId As Integer In vIds
            vFactura.BuscarDetallesCotizacion(vId)
        Next
        vFactura.vidCotizacionesFacturar = String.Join(",", vIds)
    End Sub

    Private Sub frmConvertir_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtpFechaInicial.Value = Today.AddDays(-30)
        dtpFechaFinal.Value = Today
        Buscar()
    End Sub

    Private Sub Buscar()
        Dim dt As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter(Consulta(), cn)
                da.SelectCommand.Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                da.SelectCommand.Parameters.AddWithValue("@FechaInicial", dtpFechaInicial.Value.Date)
                da.SelectCommand.Parameters.AddWithValue("@FechaFinal", dtpFechaFinal.Value.Date.AddDays(1).AddSeconds(-1))
                da.Fill(dt)
            End Using
        End Using
        dt.Columns.Add("Seleccionar", GetType(Boolean)).SetOrdinal(0)
        For Each r As DataRow In dt.Rows
            r("Seleccionar") = False
        Next
        dgDocumentos.DataSource = dt
        dgDocumentos.Columns("id").Visible = False
        dgDocumentos.Columns("idCliente").Visible = False
        For Each c As DataGridViewColumn In dgDocumentos.Columns
            c.ReadOnly = c.Name <> "Seleccionar"
        Next
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Buscar()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        dgDocumentos.EndEdit()
        Dim vIds As New List(Of Integer)
        Dim vidCliente As String = ""
        For Each r As DataGridViewRow In dgDocumentos.Rows
            If Not CBool(r.Cells("Seleccionar").Value) Then Continue For
            If UnSoloCliente AndAlso vidCliente <> "" AndAlso vidCliente <> CStr(r.Cells("idCliente").Value) Then
                ShowErrorMessage("Los documentos elegidos deben ser del mismo cliente.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            vidCliente = CStr(r.Cells("idCliente").Value)
            vIds.Add(CInt(r.Cells("id").Value))
        Next
        If vIds.Count = 0 Then
            ShowErrorMessage("Seleccione al menos un documento.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim vFactura As Object = fnFormaQueAbre(Me, "arrDatosCliente")
        If vFactura Is Nothing Then Exit Sub
        If UnSoloCliente AndAlso vidCliente <> "" Then
            vFactura.arrDatosCliente = vFactura.fnDatosCliente(vidCliente)
            CType(fnValorMiembro(vFactura, "txtCodigoCliente"), Control).Text = vFactura.arrDatosCliente(4)
        End If
        Convertir(vFactura, vIds)
        vFactura.ActualizaTotal()
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
