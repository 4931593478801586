Imports System.Data.SqlClient

''' <summary>
''' Reparte la cantidad vendida de un renglón entre los lotes del producto. El renglón de la
''' factura guarda lo repartido como "(ids);(cantidades)", que luego mueve la existencia de cada
''' lote.
''' </summary>
Public Class frmFacturaDetalleLote
    Protected vidProducto As Integer
    Protected vCantidadVendida As Double
    Protected vFilaAgregada As Integer
    Protected vCapturados As String
    ''' <summary>Columna del renglón de la factura que recibe el reparto.</summary>
    Protected ColumnaDetalle As String = "clidProductoLotes"

    Public Sub New(ByVal idProducto As Object, ByVal CantidadVendida As Object, ByVal FilaAgregada As Integer, ByVal Capturados As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
        vidProducto = CInt(Val(idProducto))
        vCantidadVendida = Val(CStr(CantidadVendida).Replace(",", ""))
        vFilaAgregada = FilaAgregada
        vCapturados = If(Capturados, "")
    End Sub

    ''' <summary>Consulta con columnas id, Descripcion, Existencia de lo que se puede repartir.</summary>
    Protected Overridable Function ConsultaDisponibles() As String
        Return "SELECT idProductoDetalle as id, Lote as Descripcion, Caducidad, isnull(ExistenciaDetalle,0) as Existencia FROM ProductosDetalle WHERE idProducto = @idProducto and isnull(Lote,'') <> '' ORDER BY Caducidad"
    End Function

    Private Sub frmFacturaDetalleLote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblCantidadVendida.Text = "Cantidad vendida: " & vCantidadVendida
        Dim dt As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using da As New SqlDataAdapter(ConsultaDisponibles(), cn)
                da.SelectCommand.Parameters.AddWithValue("@idProducto", vidProducto)
                da.Fill(dt)
            End Using
        End Using
        dt.Columns.Add("Cantidad", GetType(Double))
        ' Lo ya capturado para el renglón vuelve a aparecer en su lote.
        Dim arrPartes() As String = vCapturados.Split(";"c)
        If arrPartes.Length = 2 Then
            Dim arrIds() As String = arrPartes(0).Replace("(", "").Replace(")", "").Split(","c)
            Dim arrCant() As String = arrPartes(1).Replace("(", "").Replace(")", "").Split(","c)
            For i As Integer = 0 To arrIds.Length - 1
                For Each r As DataRow In dt.Rows
                    If CStr(r("id")) = arrIds(i).Trim Then r("Cantidad") = Val(arrCant(i))
                Next
            Next
        End If
        For Each r As DataRow In dt.Rows
            If IsDBNull(r("Cantidad")) Then r("Cantidad") = 0
        Next
        dgDetalle.DataSource = dt
        dgDetalle.Columns("id").Visible = False
        For Each c As DataGridViewColumn In dgDetalle.Columns
            c.ReadOnly = c.Name <> "Cantidad"
        Next
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        dgDetalle.EndEdit()
        Dim vIds As New List(Of String)
        Dim vCantidades As New List(Of String)
        Dim vSuma As Double = 0
        For Each r As DataGridViewRow In dgDetalle.Rows
            Dim vCantidad As Double = Val(CStr(r.Cells("Cantidad").Value))
            If vCantidad = 0 Then Continue For
            If vCantidad < 0 Or vCantidad > Val(CStr(r.Cells("Existencia").Value)) Then
                ShowErrorMessage("La cantidad de " & CStr(r.Cells("Descripcion").Value) & " excede su existencia.", DatosEmpresa.Nombre)
                Exit Sub
            End If
            vIds.Add(CStr(r.Cells("id").Value))
            vCantidades.Add(vCantidad.ToString(Globalization.CultureInfo.InvariantCulture))
            vSuma += vCantidad
        Next
        If Math.Round(vSuma, 6) <> Math.Round(vCantidadVendida, 6) Then
            ShowErrorMessage("La suma repartida (" & vSuma & ") debe ser igual a la cantidad vendida (" & vCantidadVendida & ").", DatosEmpresa.Nombre)
            Exit Sub
        End If
        Dim vFormaPadre As Object = fnFormaQueAbre(Me, "dgDetalle")
        If vFormaPadre IsNot Nothing Then
            Dim dgFactura As DataGridView = CType(fnValorMiembro(vFormaPadre, "dgDetalle"), DataGridView)
            If vFilaAgregada >= 0 And vFilaAgregada < dgFactura.Rows.Count Then
                dgFactura.Rows(vFilaAgregada).Cells(ColumnaDetalle).Value = "(" & String.Join(",", vIds) & ");(" & String.Join(",", vCantidades) & ")"
            End If
        End If
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
