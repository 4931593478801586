' Runs the header of a transport purchase order form: it starts a blank order, loads an existing
' order's detail lines into the grid, and picks and validates the provider. LimpiaTodo resets the
' form when it loads and when the user clicks Limpiar, and fetches a fresh order number from the
' server. Provider data goes into the shared arrDatosProveedor array, either through the provider
' search dialog and fnDatosProveedor or through fnBuscarProveedor. The tooltip and
' ValidaCamposEncabezado then read that array. Each database method opens its own connection and
' closes it in Finally.
Imports System.Data.SqlClient
Imports ClassDatos

Partial Public Class frmTransporteOrdenCompra
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label

    ''' <summary>
    ''' Form-wide arrays: arrDatosProveedor holds the selected provider's fields by index (0 id, 3
    ''' name, 4 RFC, 5 to 14 address), and arrDatosProducto holds the current product's fields.
    ''' </summary>
    Dim arrDatosProveedor(19) As String, arrDatosProducto(25) As String
    Public Buscando As Boolean = False

    Public Sub New()
        ' These are set before InitializeComponent, so any value the designer code gives these
        ' same properties replaces them.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 0
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The warehouse list is filled before LimpiaTodo, which then sets its selection to 0.
    ''' </summary>
    Private Sub frmOrdenCompra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        FillAlmacenes(Me.cbAlmacen)
        LimpiaTodo()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Loads the detail lines of order idPed into dgDetalle and keeps the totals current as rows
    ''' are added.
    ''' </summary>
    Public Sub BuscarDetalleOrdenCompra(ByVal idPed As Integer)
        ' Empties the grid so rows from an earlier order never mix with this one.
        dgDetalle.RowCount = 0
        Using Cnn As New SqlConnection(StringConection)
            Try
                Using com As New SqlCommand
                    With com
                        .CommandType = CommandType.Text
                        ' Inner join with Productos and UnidadMedida, so a line whose product or
                        ' unit has no match is left out. Discount, IEPS and km columns default to
                        ' 0 on NULL, but Cantidad, Precio and IvaDetalle do not, so a NULL there
                        ' makes CDbl throw and lands in Catch.
                        .CommandText = "SELECT PD.idPedidoDetalle,PD.idPedido,PD.idProducto,PD.Descripcion,PD.Cantidad,PD.Precio,PD.IvaDetalle,isnull(PD.Descuento,0) as Descuento, UM.UnidadMedida,isnull(PD.IEPSDetalle,0) as IEPSDetalle, isnull(PD.kmAnterior,0) as kmAnterior, isnull(PD.kmActual,0) as kmActual, isnull(PD.kmRecorridos,0) as kmRecorridos,  isnull(PD.Rendimiento,0) as Rendimiento FROM PedidosDetalle PD, Productos P, UnidadMedida UM Where PD.idPedido = @idPed and PD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "
                        .Parameters.AddWithValue("@idPed", idPed)
                        .Connection = Cnn
                        .Connection.Open()
                    End With
                    Dim iva, descuento, preciounitario, cantunit, ieps, ImpuestosTraslado, ImpuestosRetencion As Double
                    Dim uRelMedProv As String

                    Using reader As SqlDataReader = com.ExecuteReader
                        While reader.Read()
                            cantunit = CDbl(reader.Item("Cantidad"))
                            descuento = CDbl(reader.Item("Descuento"))
                            preciounitario = CDbl(reader.Item("Precio"))
                            iva = CDbl(reader.Item("IVADetalle"))
                            ieps = CDbl(reader.Item("IEPSDetalle"))
                            ' Net amount before tax; for example, Cantidad 2, Precio 50 and
                            ' Descuento 10 give 90, and with IVA 14.4 and IEPS 0 the next line
                            ' gives 104.4.
                            ImpuestosTraslado = (cantunit * preciounitario) - descuento
                            ImpuestosRetencion = ImpuestosTraslado + iva + ieps
                            uRelMedProv = CStr(reader.Item("UnidadMedida"))
                            ' Values must follow the grid's column order; the ninth column is
                            ' always filled with 0.
                            dgDetalle.Rows.Add(reader.Item("idProducto"), reader.Item("Descripcion"), cantunit, preciounitario, iva, ImpuestosTraslado, ImpuestosRetencion, uRelMedProv, 0, descuento, ieps, reader.Item("kmAnterior"), reader.Item("kmActual"), reader.Item("kmRecorridos"), reader.Item("Rendimiento"))
                            ' Totals are recalculated after every row, so they stay right even if
                            ' a later row fails.
                            ActualizaTotal()
                        End While
                        reader.Close()
                    End Using
                End Using
            Catch ex As Exception
                dgDetalle.RowCount = 0
                ActualizaTotal()
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' If an error occurs, the grid is emptied and the error is reported. The connection is
                ' closed either way.
                If Cnn.State = ConnectionState.Open Then Cnn.Close()
            End Try
        End Using
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
    End Sub

    ''' <summary>
    ''' Puts the form back to a new, empty order.
    ''' </summary>
    Public Sub LimpiaTodo()
        btnImprimir.Enabled = False
        btnViajes.Enabled = False
        txtidPedido.Text = ""
        ' Both dates come from the server clock, not the local machine.
        txtFecha.Text = fnFechaServidor()
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        txtCodigoProveedor.Text = ""
        txtObservaciones.Text = ""
        txtNombreProveedor.Text = ""
        txtDescuento.Text = "0"
        txtFechaPromesa.Text = fnFechaServidor()
        txtRutaPDF.Text = ""
        cbAlmacen.SelectedValue = 0
        ' Needs txtidEmpresa to be set first, because the new order number is requested for that
        ' company.
        txtNumeroPedido.Text = fnTraerNumeroPedido(txtidEmpresa.Text)

        ' LimpiaCamposDetalle already blanks arrDatosProducto 0 to 24, so the loop below repeats
        ' that work.
        LimpiaCamposDetalle()

        For a = 0 To 24 ' Arreglo de campos de Producto
            arrDatosProducto(a) = ""
        Next


        ' Blanks the provider indexes that fnDatosProveedor fills. With index 0 empty,
        ' ValidaCamposEncabezado fails until a provider is chosen again.
        For p As Integer = 0 To 18 ' Arreggo de campos de proveedor
            arrDatosProveedor(p) = ""
        Next
        dgDetalle.RowCount = 0
        ActualizaTotal()
        txtFecha.Focus()
    End Sub

    Private Sub LimpiaCamposDetalle()
        txtIdentificador.Text = ""
        txtNombreProducto.Text = ""
        txtCantidad.Text = "0"
        txtPrecio.Text = "0"
        txtIEPS.Text = "0"
        txtkmActual.Text = "0"
        txtkmAnterior.Text = "0"
        txtRendimiento.Text = "0"
        txtkmRecorrido.Text = "0"
        For x As Integer = 0 To 24 'Array para almacenar datos de Producto
            arrDatosProducto(x) = ""
        Next
    End Sub

    ''' <summary>
    ''' Shared by the quantity, price and IVA boxes. Every key is first passed to NumConFracTextBox,
    ''' and Enter acts as a click on Agregar.
    ''' </summary>
    Private Sub txtCantidad_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCantidad.KeyPress, txtPrecio.KeyPress, txtIVA.KeyPress
        NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Return) Then btnAgregar.PerformClick()
    End Sub

    Private Sub txtFecha_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Leave
        ' A date box holding only the separators is accepted without any check.
        If txtFecha.Text.Trim <> "/  /" Then
            Try
                If txtFecha.Text.Trim.Length = 10 Then
                    ' Assigning the text to a Date throws on an invalid date, and the Catch
                    ' reports it. The parsed value itself is not used.
                    Dim Fecha As Date = txtFecha.Text
                Else
                    datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)

                    ' Focus goes back to the date box so the user corrects it before moving on.
                    txtFecha.Focus()
                    Return
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFecha.Focus()
                Return
            End Try
        End If
    End Sub

    Private Sub btnBuscarProveedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarProveedor.Click
        Dim f As New frmProveedores
        f.StartPosition = FormStartPosition.CenterScreen
        ' The typed RFC is handed to the provider form as its starting value.
        f.txtRFC.Text = txtCodigoProveedor.Text
        f.ShowDialog()
        ' Read after the modal dialog closes. The id in txtidProveedor drives the lookup, and the
        ' RFC typed or chosen there replaces the code box.
        txtCodigoProveedor.Text = f.txtRFC.Text
        arrDatosProveedor = fnDatosProveedor(f.txtidProveedor.Text)
        txtObservaciones.Focus()
    End Sub

    ''' <summary>
    ''' Returns a 20-slot array of provider fields for idProv. Slots 0 to 18 are filled, and all of
    ''' them are empty when nothing is found or an error occurs. As a side effect it also fills the
    ''' name box.
    ''' </summary>
    Public Function fnDatosProveedor(ByVal idProv As String) As String()
        Dim DatosProveedort(19) As String
        Using Cnn As New SqlConnection(StringConection)
            Try

                For p As Integer = 0 To 18 ' Arreggo de campos de proveedor
                    DatosProveedort(p) = ""
                Next
                Using com As New SqlCommand
                    With com
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 makes the command wait without limit.
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarProveedorXID"
                        .Parameters.AddWithValue("@idProv", CStr(idProv))
                        .Connection = Cnn
                        If .Connection.State = ConnectionState.Closed Then
                            .Connection.Open()
                        End If
                    End With
                    Using reader As SqlDataReader = com.ExecuteReader
                        ' Only the first row is read. When the procedure returns no rows, the
                        ' blank array is returned.
                        reader.Read()
                        If reader.HasRows Then

                            ' A NULL column makes CStr fail. The Catch then reports the error
                            ' and returns with all fields empty.
                            DatosProveedort(0) = CStr(reader.Item("idProveedor"))
                            DatosProveedort(1) = CStr(reader.Item("idEmpresa"))
                            DatosProveedort(2) = CStr(reader.Item("CodigoProveedor"))
                            DatosProveedort(3) = CStr(reader.Item("Nombre"))
                            DatosProveedort(4) = CStr(reader.Item("RFC"))
                            DatosProveedort(5) = CStr(reader.Item("Calle"))
                            DatosProveedort(6) = CStr(reader.Item("NumeroExterior"))
                            DatosProveedort(7) = CStr(reader.Item("NumeroInterior"))
                            DatosProveedort(8) = CStr(reader.Item("Colonia"))
                            DatosProveedort(9) = CStr(reader.Item("Localidad"))
                            DatosProveedort(10) = CStr(reader.Item("Referencia"))
                            DatosProveedort(11) = CStr(reader.Item("Municipio"))
                            DatosProveedort(12) = CStr(reader.Item("Estado"))
                            DatosProveedort(13) = CStr(reader.Item("Pais"))
                            DatosProveedort(14) = CStr(reader.Item("CodigoPostal"))
                            DatosProveedort(15) = CStr(reader.Item("Contacto"))
                            DatosProveedort(16) = CStr(reader.Item("Telefonos"))
                            DatosProveedort(17) = CStr(reader.Item("email"))
                            DatosProveedort(18) = CStr(reader.Item("PaginaWeb"))
                            Me.txtNombreProveedor.Text = DatosProveedort(3)
                        End If
                    End Using
                End Using
            Catch ex As Exception
                For p As Integer = 0 To 18 ' Arreggo de campos de proveedor
                    DatosProveedort(p) = ""
                Next
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If Cnn.State = ConnectionState.Open Then
                    Cnn.Close()
                End If
            End Try
            ' Returned after Finally has closed the connection, whether or not the Catch ran.
            Return DatosProveedort
        End Using
    End Function

    ''' <summary>
    ''' Counts the providers of the current company that match the RFC and returns that count.
    ''' Errors are not shown here; they are rethrown to the caller.
    ''' </summary>
    Private Function fnBuscarProveedor(ByVal RFCProv As String) As Integer
        Dim IDBuscada As Integer = 0
        Using Cnn As New SqlConnection(StringConection)
            Try
                Using com As New SqlCommand
                    With com
                        .CommandType = CommandType.StoredProcedure
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarProveedor"
                        .Parameters.AddWithValue("@RFCProv", CStr(RFCProv))
                        .Parameters.AddWithValue("@idEmp", CStr(DatosEmpresa.idEmpresa))
                        .Connection = Cnn
                        .Connection.Open()
                    End With
                    Using reader As SqlDataReader = com.ExecuteReader
                        While reader.Read()
                            ' With exactly one match, arrDatosProveedor(0) keeps that id. With
                            ' two, the second pass sets the count to 2 and blanks the id, so the
                            ' match is ambiguous. With no match, the array is left untouched.
                            IDBuscada += 1
                            arrDatosProveedor(0) = CStr(reader.Item("idProveedor"))
                            If IDBuscada > 1 Then
                                arrDatosProveedor(0) = ""
                            End If
                        End While
                    End Using
                End Using
            Catch ex As Exception
                ' Rethrows the error after Finally closes the connection, so the caller decides
                ' how to report it.
                Throw
            Finally
                If Cnn.State = ConnectionState.Open Then Cnn.Close()
            End Try
        End Using
        Return IDBuscada
    End Function

    ''' <summary>
    ''' Shows a typing hint while the code box is empty. Otherwise it shows the stored provider
    ''' name, RFC and address, one per line.
    ''' </summary>
    Private Sub txtCodigoProveedor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodigoProveedor.MouseEnter
        If String.IsNullOrEmpty(txtCodigoProveedor.Text) Then
            ToolTip1.SetToolTip(txtCodigoProveedor, "Teclee RFC del proveedor.")
        Else
            Dim fullname As String = "Nombre    : " & arrDatosProveedor(3) & vbCr & "RFC       : " & arrDatosProveedor(4) & vbCr & "Calle     : " & arrDatosProveedor(5) & vbCr & "No.Ext    : " & arrDatosProveedor(6) & vbCr & "No.Int    : " & arrDatosProveedor(7) & vbCr & "Colonia   : " & arrDatosProveedor(8) & vbCr & "Localidad : " & arrDatosProveedor(9) & vbCr & "Referencia: " & arrDatosProveedor(10) & vbCr & "Municipio : " & arrDatosProveedor(11) & vbCr & "Estado    : " & arrDatosProveedor(12) & vbCr & "País      : " & arrDatosProveedor(13) & vbCr & "C.Postal  : " & arrDatosProveedor(14) & vbCr
            ToolTip1.SetToolTip(txtCodigoProveedor, fullname)
        End If
    End Sub

    ''' <summary>
    ''' Allows saving only with a provider id, an order number and a provider code. With Or instead
    ''' of OrElse, all three conditions are always evaluated.
    ''' </summary>
    Private Function ValidaCamposEncabezado() As Boolean
        If arrDatosProveedor(0) = "" Or String.IsNullOrEmpty(txtNumeroPedido.Text) Or String.IsNullOrEmpty(txtCodigoProveedor.Text) Then
            Return False
        Else
            Return True
        End If
    End Function

End Class
