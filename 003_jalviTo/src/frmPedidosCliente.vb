' Part of a customer-orders form drawn as a rounded Telerik shaped form, holding fields and grid
' columns for line items with quantities, prices, discounts, IVA and IEPS taxes, totals and a
' commission-agent selector. The lookup shown here sends an RFC and the current company's id to a
' stored procedure. It leaves the matched customer id in slot 0 of the shared customer array and
' returns the number of matching rows, so a caller can tell a unique match from none or several.
Imports System.Data.SqlClient

Partial Public Class frmPedidosCliente
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Public WithEvents lblCantidadLetras As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnEliminar As Telerik.WinControls.UI.RadButton
    Friend WithEvents txtNombreCliente As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtIEPS As System.Windows.Forms.TextBox
    Public WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtPorcientoIEPS As System.Windows.Forms.TextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtTotalIEPS As System.Windows.Forms.TextBox
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents lblEstatus As System.Windows.Forms.Label
    Friend WithEvents txtNombreProducto As System.Windows.Forms.TextBox
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIdentificador As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clProducto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clCantidad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioInicial As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcentajeDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clDescuento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalConDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clTotal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clUnidadMedida As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIEPS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIEPS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clExento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalSinDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clesPaquete As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clidProductoSeries As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents clBtnSeries As System.Windows.Forms.DataGridViewButtonColumn
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents cbComisionista As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Upper bound 32 gives 33 slots; fnBuscarCliente writes only slot 0, the customer id.
    ''' </summary>
    Public arrDatosCliente(32) As String
    ''' <summary>
    ''' Declared with Dim at class level, so private to the form; upper bound 60 gives 61 slots.
    ''' </summary>
    Dim arrDatosProducto(60) As String

    Public Sub New()

        ' The shape and border are set before InitializeComponent runs: a rounded rectangle with
        ' radius 12 and a gray border of zero width.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 0
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Returns 0 when nothing matches, leaving slot 0 as it was; returns 1 with slot 0 holding the
    ''' id; returns more than 1 with slot 0 cleared. On an exception, slot 0 is cleared, a message
    ''' is shown, and the rows counted so far are returned.
    ''' </summary>
    Private Function fnBuscarCliente(ByVal RFCCli As String) As Integer
        Dim contador As Integer = 0
        Using conecCliente As New SqlConnection(StringConection)
            Try
                Using comandCliente As New SqlCommand

                    With comandCliente
                        .CommandType = CommandType.StoredProcedure
                        .CommandTimeout = 0 ' infinito
                        .CommandText = "SPBuscarCliente"
                        .Parameters.AddWithValue("@RFCCli", RFCCli)
                        ' The search is scoped to the current company, so the same RFC under
                        ' another company is not counted.
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = conecCliente
                        .Connection.Open()
                        Using lectorCliente As SqlDataReader = .ExecuteReader
                            While lectorCliente.Read()
                                contador += 1

                                arrDatosCliente(0) = CStr(lectorCliente.Item("idCliente"))

                                ' With three rows, row 1 stores its id, row 2 stores and then
                                ' clears it, and row 3 does the same, so any duplicate leaves an
                                ' empty id.
                                If contador > 1 Then
                                    arrDatosCliente(0) = ""
                                End If

                            End While
                        End Using

                    End With
                End Using

            Catch ex As Exception
                ' Clearing here stops a partial or stale id from reaching the caller after a
                ' failed query.
                arrDatosCliente(0) = ""
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If conecCliente.State = ConnectionState.Open Then
                    conecCliente.Close()
                End If
            End Try
        End Using
        Return contador
    End Function
End Class
