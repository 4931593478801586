' Part of a WinForms quote form on a rounded Telerik shaped window. It declares the totals, price,
' currency and glass-dimension controls, plus the line-item grid columns. The constructor sets the
' window shape before the designer code builds the controls. fnBuscarCliente runs a stored
' procedure that matches a customer RFC within the current company. It leaves the customer id in a
' shared array only when exactly one row matches, and returns how many rows it read so the caller
' can tell none, one or several apart.
Imports System.Data.SqlClient
Imports System.Xml.Serialization
Imports ClassTimbrado
Imports ClassTimbrado.SAT_CFDI
Imports ClassCFDI_RALNEZO_V32
Imports ClassCFDI_RALNEZO_V32.General
Imports ClassCFDi33
Imports System.Drawing.Image

Partial Public Class frmCotizacionesCristal
    Inherits Telerik.WinControls.UI.ShapedForm


    Friend WithEvents txtSubTotalConDesc As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtTotalIVA As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Public WithEvents lblCantidadLetras As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lnkPrecio As System.Windows.Forms.LinkLabel
    Public WithEvents lblCosto As System.Windows.Forms.Label
    Friend WithEvents txtCosto As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculadora As Telerik.WinControls.UI.RadButton
    Friend WithEvents chkImprimirClave As System.Windows.Forms.CheckBox
    Friend WithEvents chlImprimirModelo As System.Windows.Forms.CheckBox
    Public WithEvents cbMoneda As System.Windows.Forms.ComboBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtAncho As System.Windows.Forms.TextBox
    Public WithEvents lblAncho As System.Windows.Forms.Label
    Friend WithEvents txtLargo As System.Windows.Forms.TextBox
    Public WithEvents lblLargo As System.Windows.Forms.Label
    Friend WithEvents txtLado3 As System.Windows.Forms.TextBox
    Friend WithEvents txtLado2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLado1 As System.Windows.Forms.TextBox
    Friend WithEvents txtLado4 As System.Windows.Forms.TextBox
    Public WithEvents cbServicioCristal As System.Windows.Forms.ComboBox
    Public WithEvents lblServicioCristal As System.Windows.Forms.Label
    ''' <summary>
    ''' The line-item grid keeps, per row, the price, discount and tax figures, the glass length and
    ''' width, a glass-service value and four side values, with a button column for removing the
    ''' row.
    ''' </summary>
    Friend WithEvents clidProducto As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents clPrecioCompra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIEPS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIEPS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clExento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalSinDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clLargoCristal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clAnchoCristal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clesServicioCristal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clLado1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clLado2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clLado3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clLado4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewButtonColumn
    Public WithEvents lblAnchura As System.Windows.Forms.Label
    Public WithEvents lblAltura As System.Windows.Forms.Label
    Friend WithEvents btnRepetir As Telerik.WinControls.UI.RadButton


    ''' <summary>
    ''' VB array bounds are upper indexes, so this has 33 elements. In the code shown only element 0
    ''' is written, by fnBuscarCliente, and it holds the matched customer id or an empty string.
    ''' </summary>
    Dim arrDatosCliente(32) As String
    Dim arrDatosProducto(60) As String


    Dim Buscando As Boolean = False
    Private arrMoneda(3) As String


    Private MyApp As New ProcessStartInfo("Calc")


    Public Sub New()
        ' These run before InitializeComponent, so any shape or border values set by the designer
        ' code afterwards take precedence.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 0
        InitializeComponent()
    End Sub


    Private Function fnBuscarCliente(RFCCli As String) As Integer
        Dim esta As Integer = 0
        Using sqlConector As New SqlConnection(StringConection)
            Try
                Using sqlComando As New SqlCommand
                    With sqlComando
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 makes ADO.NET wait for the procedure without any time
                        ' limit.
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarCliente"
                        .Parameters.AddWithValue("@RFCCli", RFCCli)
                        ' The company id is passed with the RFC, so the same RFC registered under
                        ' another company is not counted.
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = sqlConector
                        ' The connection is opened inside the Try, so a connection failure is
                        ' caught and reported like a query failure.
                        .Connection.Open()
                        Using Dr As SqlDataReader = .ExecuteReader()
                            While Dr.Read()
                                esta = esta + 1
                                arrDatosCliente(0) = Dr.Item("idCliente")
                                ' Every row first writes its id, and any row after the first
                                ' clears it again. With two rows, pass two sets and then clears;
                                ' with three, pass three repeats that. Only a single matching row
                                ' leaves an id in place. With zero rows this element is not
                                ' written, so it keeps whatever it held before the call.
                                If esta > 1 Then
                                    arrDatosCliente(0) = ""
                                End If
                            End While
                        End Using
                    End With
                End Using
            Catch ex As Exception
                arrDatosCliente(0) = ""
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on error too. A failed read is reported and clears the id, so an earlier
                ' customer is not loaded in its place.
                If sqlConector.State = ConnectionState.Open Then
                    sqlConector.Close()
                End If
            End Try
        End Using
        ' The result is 0 for no match, 1 for a unique match, or the number of duplicates. After
        ' an exception it is the count of rows read before the failure, while the id has already
        ' been cleared.
        Return esta
    End Function


End Class
