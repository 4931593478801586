' Windows form with rounded corners that declares text boxes for discount, IVA, IEPS and grand
' totals, plus the columns of a line-item grid, and keeps customer and product data in string
' arrays. fnBuscarCliente looks up a customer by RFC through a stored procedure scoped to the
' current company. It stores the customer id in arrDatosCliente(0) only when the lookup is
' unambiguous, and it returns the number of matching rows so the caller can tell none, one and
' many apart.
Imports System.Data.SqlClient
Imports System.Net.Mail
Imports ClassCFDI
Imports ClassEnviarXMLPorCorreo
Imports ClassCFDi_RALNEZO_V32
Imports ClassCFDiv33
Imports jalviTo.ModuleGenerales
Imports Telerik.WinControls
Partial Public Class frmCotizaciones
    Inherits Telerik.WinControls.UI.ShapedForm

    Friend WithEvents txtTotalDescuento As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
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
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtIEPS As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTotalIEPS As System.Windows.Forms.TextBox
    Public WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtPorcientoIEPS As System.Windows.Forms.TextBox
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents cbComisionista As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFolioInternoPresupuesto As System.Windows.Forms.TextBox
    Public WithEvents lblFolioInternoPresupuesto As System.Windows.Forms.Label
    Friend WithEvents btnDirectorioObra As Telerik.WinControls.UI.RadButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtDirectorioObra As System.Windows.Forms.LinkLabel
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents cbAlmacen As System.Windows.Forms.ComboBox
    Public WithEvents cbCanal As System.Windows.Forms.ComboBox
    Public WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' Grid columns for each line item: identifiers, quantity, initial and final price, discount,
    ''' IVA and IEPS amounts and rates, subtotals with and without discount, and a button column for
    ''' removing the row.
    ''' </summary>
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
    Friend WithEvents clPrecioCompra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clIEPS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPorcientoIEPS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clExento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPrecioFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clSubTotalSinDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clPresentacion As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eliminar As System.Windows.Forms.DataGridViewButtonColumn

#Region "Variables"

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 33 slots (0 to 32). Slot 0 receives the
    ''' customer id written by fnBuscarCliente.
    ''' </summary>
    Public arrDatosCliente(32) As String
    ''' <summary>
    ''' Declared with upper bound 60, which gives 61 slots.
    ''' </summary>
    Dim arrDatosProducto(60) As String
    Dim Buscando As Boolean = False
    Dim arrMoneda(3) As String
    ''' <summary>
    ''' This only describes a process that runs the Calc program. Nothing is started when the form
    ''' is constructed.
    ''' </summary>
    Dim MyApp As New System.Diagnostics.ProcessStartInfo("Calc")
#End Region

    Public Sub New()
        ' Sets rounded corners with radius 12 and a zero-width gray border on the ShapedForm
        ' before the designer controls are created.
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 0
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Returns the number of rows the search produced. With exactly one row, arrDatosCliente(0)
    ''' holds that idCliente. With two or more rows the slot is cleared, and with zero rows it is
    ''' left with whatever value it held before.
    ''' </summary>
    Private Function fnBuscarCliente(ByVal RFCCli As String) As Integer
        Dim Contador As Integer = 0
        Using conn As New SqlConnection(StringConection)
            Dim sqlComm As SqlCommand
            Dim Reader As SqlDataReader

            ' Any exception ends the search with a message and clears the customer id, so an
            ' earlier customer is not loaded in its place.
            Try
                sqlComm = New SqlClient.SqlCommand
                Using sqlComm
                    With sqlComm
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 makes ADO.NET wait indefinitely for the stored procedure
                        ' instead of failing after the default 30 seconds.
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarCliente"
                        .Parameters.AddWithValue("@RFCCli", RFCCli)
                        ' The same RFC can match different customers in different companies, so
                        ' the search is limited to the active company's id.
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = conn
                        .Connection.Open()
                        Reader = .ExecuteReader
                        Using Reader
                            ' All rows are read rather than stopping at the first one, so the
                            ' count reflects every match.
                            While Reader.Read
                                Contador += 1
                                arrDatosCliente(0) = Reader("idCliente")
                                ' Example with two matching rows: the first row sets Contador to 1
                                ' and stores its id. The second row sets Contador to 2, stores its
                                ' own id, and then clears it here. The function returns 2 with an
                                ' empty slot 0.
                                If Contador > 1 Then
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
                ' Runs on both success and failure, so the connection is closed even when the
                ' reader or the command throws.
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                End If
            End Try
        End Using

        ' After an exception this is the count of rows read before the failure, while slot 0 has
        ' already been cleared.
        Return Contador
    End Function

End Class
