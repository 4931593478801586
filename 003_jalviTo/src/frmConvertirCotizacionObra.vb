' Lists quotations for a date range and folio filter, lets the user tick exactly one, and copies
' that quotation's client, amounts and product into the frmObra form. On load the range is set and
' the search runs at once. The search fills dgNotas from a stored procedure with amounts stored as
' currency-formatted strings. Each tick commits at once and recomputes the totals. Accepting
' parses those strings back into numbers and fills frmObra's fields, then closes this form.
Imports ClassDatos

Public Class frmConvertirCotizacionObra
    ''' <summary>
    ''' Date bounds set by btnBuscar_Click through FechaISO and sent to the stored procedure.
    ''' </summary>
    Private fInicial As String
    Private fFinal As String
    Public Sub New()
        MyBase.New()
        ' Rounded corners with radius 12, set before InitializeComponent builds the controls.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim idCotizacion As Integer = 0
        Dim contador As Integer = 0
        ' Counts ticked rows so the accept step can insist on exactly one.
        For rows = 0 To dgNotas.Rows.Count - 1
            If CBool(dgNotas.Rows(rows).Cells("clFacturar").Value) = True Then
                contador = contador + 1
            End If
        Next
        ' Both no selection and several selections stop here, and nothing is written to frmObra.
        If (contador = 0 Or contador > 1) Then
            ShowErrorMessage("Debe seleccionar un solo presupuesto.", DatosEmpresa.Nombre)
            Return
        End If

        ' Exactly one row is ticked at this point, so the body runs once.
        For rows = 0 To dgNotas.Rows.Count - 1
            If CBool(dgNotas.Rows(rows).Cells("clFacturar").Value) = True Then
                idCotizacion = CInt(dgNotas.Rows(rows).Cells("clidCotizacion").Value)
                frmObra.txtidEmpresa.Text = DatosEmpresa.idEmpresa
                frmObra.fnDatosCliente(CStr(dgNotas.Rows(rows).Cells("clidCliente").Value))
                ' The RFC is written after fnDatosCliente runs, so the grid's value is what
                ' txtRFCCliente ends up holding.
                frmObra.txtRFCCliente.Text = CStr(dgNotas.Rows(rows).Cells("clRFC").Value)
                '************************************************
                '************************************************
                frmObra.vidCotizacion = idCotizacion
                '************************************************

                frmObra.txtPrecioSubTotal.Text = dgNotas.Rows(rows).Cells("clSubTotal").Value.ToString().Replace("$", "").Replace(",", "")
                ' Stripping "$" and "," undoes the currency format from the search, so "$1,160.00"
                ' becomes "1160.00".
                frmObra.txtPrecioIVA.Text = dgNotas.Rows(rows).Cells("clIVA").Value.ToString().Replace("$", "").Replace(",", "")
                frmObra.txtPrecioTotal.Text = dgNotas.Rows(rows).Cells("clTotal").Value.ToString().Replace("$", "").Replace(",", "")
                ' The two remaining price fields start at zero rather than coming from the
                ' quotation.
                frmObra.txtPrecioAmortizacion.Text = "0"
                frmObra.txtPrecio5alMillar.Text = "0"

                ' Fills frmObra's product fields from the quotation's detail rows.
                BuscarDetallesCotizacion(CInt(dgNotas.Rows(rows).Cells("clidCotizacion").Value))
            End If
        Next
        frmObra.dgClientes.Visible = False
        Me.Close()
    End Sub
    ''' <summary>
    ''' Joins the quotation's detail lines with Productos. The loop overwrites both values on each
    ''' row, so only the last row read reaches frmObra. On a query error it shows the message and
    ''' returns before touching frmObra.
    ''' </summary>
    Public Sub BuscarDetallesCotizacion(ByVal idCotiz As Integer)
        Dim idProducto As Integer = 0
        Dim NombreProducto As String = ""
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Using cmd = New SqlClient.SqlCommand

                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT CD.idProducto, P.Producto FROM CotizacionesDetalle CD, Productos P " & _
                      "Where CD.idCotizacion = @idCot and CD.idProducto = P.idProducto  "
                        .Parameters.AddWithValue("@idCot", idCotiz)
                        .Connection = cn
                        .Connection.Open()
                        Using dr = .ExecuteReader
                            Do While (dr.Read()) = True
                                idProducto = CInt(dr.Item("idProducto"))
                                NombreProducto = CStr(dr.Item("Producto"))
                            Loop
                            dr.Close()
                        End Using

                    End With

                End Using

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Return
            Finally
                ' Closes the connection on both success and error; the Using block then disposes
                ' it.
                If cn.State = ConnectionState.Open Then cn.Close()
            End Try
        End Using
        ' With no detail rows, this writes an empty name and an id of "0".
        frmObra.txtLugarDos.Text = NombreProducto
        frmObra.txtidProducto.Text = CStr(idProducto)
    End Sub
    Private Sub frmConvertirVariasNotaVenta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The range runs from the first day of the current month to now.
        dtpFechaInicial.Value = DateSerial(Year(Now), Month(Now), 1)
        dtpFechaFinal.Value = Now
        ' Runs the search as soon as the form opens, so the grid is never empty of results by
        ' default.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        fInicial = FechaISO(dtpFechaInicial.Value.ToShortDateString)
        ' Sends the day after the chosen final date as the upper bound. The final date keeps its
        ' time through ToString, while the initial date uses only the short date.
        fFinal = FechaISO(DateAdd(DateInterval.Day, 1, dtpFechaFinal.Value).ToString)

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Using cmd = New SqlClient.SqlCommand

                    With cmd
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 lets the procedure run with no time limit.
                        .CommandTimeout = 0
                        Dim Sql As Text.StringBuilder

                        Sql = New Text.StringBuilder
                        .CommandText = "SPCotizacionesParaFacturarPorFecha"
                        .Parameters.AddWithValue("@FechaInicial", fInicial)
                        .Parameters.AddWithValue("@FechaFinal", fFinal)
                        .Parameters.AddWithValue("@Folio", txtFolio.Text)
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)

                        .Connection = cn
                        .Connection.Open()

                        ' Clears the grid before refilling. rows tracks the index of the row just
                        ' added.
                        dgNotas.RowCount = 0
                        Dim rows As Integer = 0
                        Using dr As SqlClient.SqlDataReader = .ExecuteReader

                            Do While (dr.Read()) = True
                                dgNotas.RowCount += 1

                                Dim Folio As String = CStr(dr("Folio"))
                                Dim fecha As String = CStr(dr("Fecha"))
                                Dim Cliente As String = CStr(dr("Cliente"))
                                Dim RFC As String = CStr(dr("RFC"))
                                ' Ids are kept as strings in the grid and converted with CInt when
                                ' a quotation is accepted.
                                Dim idCotizacion As String = CStr(dr("idCotizacion"))
                                Dim idCliente As String = CStr(dr("idCliente"))
                                Dim subtotalconDescuento As Double = CDbl(dr("SubTotalConDescuento"))
                                Dim ImporteIVA As Double = CDbl(dr("ImporteIVA"))
                                Dim total As Double = CDbl(dr("Total"))


                                dgNotas.Rows(rows).Cells("clFolio").Value = Folio
                                dgNotas.Rows(rows).Cells("clFecha").Value = fecha
                                dgNotas.Rows(rows).Cells("clCliente").Value = Cliente
                                dgNotas.Rows(rows).Cells("clRFC").Value = RFC
                                dgNotas.Rows(rows).Cells("clidCotizacion").Value = idCotizacion
                                dgNotas.Rows(rows).Cells("clidCliente").Value = idCliente

                                ' Amounts are stored as formatted text such as "$1,160.00".
                                ' ActualizaTotal and btnAceptar_Click strip "$" and "," to read
                                ' them back.
                                dgNotas.Rows(rows).Cells("clSubTotal").Value = Format(subtotalconDescuento, "c")
                                dgNotas.Rows(rows).Cells("clIVA").Value = Format(ImporteIVA, "c")
                                dgNotas.Rows(rows).Cells("clTotal").Value = Format(total, "c")

                                rows += 1
                            Loop

                            Sql = Nothing
                        End Using
                    End With

                End Using

                ' New rows carry no tick, and CBool(Nothing) is False, so the totals restart at
                ' zero.
                txtSubTotal.Text = Format(0, "c")
                txtTotalIVA.Text = Format(0, "c")
                txtTotal.Text = Format(0, "c")
                lblCantidadLetras.Text = Numalet.ToCardinal(CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))).ToUpper
                ActualizaTotal()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)

            Finally
                If cn.State = ConnectionState.Open Then cn.Close()
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Sums the ticked rows only. For example, totals of "$100.00" and "$50.00" give "$150.00", and
    ''' lblCantidadLetras shows that amount in words.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim subtotal As Double = 0.0
        Dim totaliva As Double = 0.0
        Dim total As Double = 0.0

        For rows = 0 To dgNotas.Rows.Count - 1
            If CBool(dgNotas.Rows(rows).Cells("clFacturar").Value) = True Then

                ' Value is an Object, so Replace is resolved late and relies on the cell holding
                ' the formatted string.
                subtotal += CDbl(dgNotas.Rows(rows).Cells("clSubTotal").Value.Replace("$", "").Replace(",", ""))
                totaliva += CDbl(dgNotas.Rows(rows).Cells("clIVA").Value.Replace("$", "").Replace(",", ""))
                total += CDbl(dgNotas.Rows(rows).Cells("clTotal").Value.Replace("$", "").Replace(",", ""))
            End If
        Next

        txtSubTotal.Text = Format(subtotal, "c")
        txtTotalIVA.Text = Format(totaliva, "c")
        txtTotal.Text = Format(total, "c")
        lblCantidadLetras.Text = Numalet.ToCardinal(CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))).ToUpper
    End Sub

    ''' <summary>
    ''' A checkbox edit is not committed until the cell is left. Committing while dirty makes the
    ''' new value visible, so the totals follow each click. Column 0 is cast as the checkbox column.
    ''' </summary>
    Private Sub dgNotas_CurrentCellDirtyStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgNotas.CurrentCellDirtyStateChanged
        If dgNotas.CurrentCellAddress.X = 0 Then
            Dim currentCheckBox As System.Windows.Forms.DataGridViewCheckBoxCell = CType(Me.dgNotas.CurrentRow.Cells(0), System.Windows.Forms.DataGridViewCheckBoxCell)
            If Me.dgNotas.IsCurrentCellDirty = True Then
                Me.dgNotas.CommitEdit(DataGridViewDataErrorContexts.Commit)
                ' CInt turns True into -1 and False into 0, so both ticking and unticking
                ' recompute.
                Dim checkValue As Integer = CInt(currentCheckBox.Value)
                If checkValue = -1 Then
                    ActualizaTotal()
                ElseIf checkValue = 0 Then
                    ActualizaTotal()
                End If
            End If
        End If
    End Sub
End Class
