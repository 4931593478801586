' Shows the payment records stored for one invoice and helps the user find other invoices of the
' same client by folio or UUID. The constructor stores the invoice id. The Load handler then fills
' the combo boxes, lists the existing payments in dgPagos and looks up the client's RFC.
' BuscarFacturas filters by that RFC, so the lookup must finish before the folio search runs. The
' detail grid dgPagosDetalle keeps a running total: each row removed recalculates it, and
' LimpiaTodo resets it along with the other fields.
Imports ClassCFDi_RALNEZO_V32
Imports ClassCFDi_RALNEZO_V32.ClassCFDi
Imports System.Text
Imports jalviTo.ModuleGenerales
Imports ClassDatos

Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports Ionic.Utils

Partial Public Class frmComplementoPagos33
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents txtFecha As System.Windows.Forms.MaskedTextBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label

    ''' <summary>
    ''' The form is shaped and bordered before InitializeComponent builds the controls. The id is
    ''' kept as text, but the Load handler converts it with CInt, so it must hold an integer value
    ''' or Load throws.
    ''' </summary>
    Public Sub New(ByVal idfact As String)
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 2
        InitializeComponent()
        vidFact = idfact
    End Sub

    ''' <summary>
    ''' The UNION puts a placeholder row with value '0' in front of every currency abbreviation, and
    ''' sorting by idMoneda keeps it first. DisplayMember and ValueMember are set after DataSource
    ''' so both currency combos show the abbreviation and return it as SelectedValue. Any error
    ''' shows a generic message and leaves the list unbound.
    ''' </summary>
    Public Sub FillMonedasPago(ByVal ctrlList As ListControl)
        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Dim sSQLString As StringBuilder = New StringBuilder("")
                sSQLString.Append("select '0' as idMoneda, '..Moneda..'  as Moneda UNION ")
                sSQLString.Append("select Abreviatura as idMoneda,Abreviatura as Moneda ")
                sSQLString.Append("from Monedas order by idMoneda")

                ctrlList.DataSource = datos.LoadDataSet(sSQLString.ToString(), cn)
                ctrlList.DisplayMember = "Moneda"
                ctrlList.ValueMember = "idMoneda"

                sSQLString = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage("Error", DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub


    ''' <summary>
    ''' The combos are filled before their values are set and before CargarDetalles runs. The RFC is
    ''' read last, before focus reaches the form, because the folio search depends on it.
    ''' </summary>
    Private Sub frmAduanaDetalle_Load(sender As Object, e As EventArgs) Handles Me.Load

        Cargando = True
        FillFormaPago33(cbFormaPago)
        FillMonedasPago(cbMoneda)
        FillMonedasPago(cbMonedaDR)
        FillMetodoPago33(cbMetodoPagoDR)
        FillCadenaPago(cbTipoCadenaPago)

        ' Assigning "MXN" selects something only after FillMonedasPago has bound a row with that
        ' value.
        Me.cbMoneda.SelectedValue = "MXN"
        Me.cbMonedaDR.SelectedValue = "MXN"
        CargarDetalles()

        ' On any error DameRFCCliente shows a message and returns Nothing. BuscarFacturas then
        ' binds an empty RFC.
        vRFCCliente = DameRFCCliente(CInt(vidFact))
        txtFecha.Focus()
        Cargando = False
    End Sub

    ''' <summary>
    ''' Joins the invoice to its client and reads one value with ExecuteScalar. When no row matches,
    ''' ExecuteScalar yields Nothing, and CStr passes it through as Nothing.
    ''' </summary>
    Private Function DameRFCCliente(idfactura As Integer) As String
        Using cn As New SqlClient.SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlClient.SqlCommand = cn.CreateCommand
                Dim sSQL As String = ""
                cmd.Connection = cn
                Try

                    ' Any failure, including a NULL RFC that CStr cannot convert, is reported
                    ' here. The function then returns Nothing.
                    cmd.CommandText = "Select C.RFC from Facturas F, Cliente C Where C.idCliente=F.idCliente and idFactura =  " & idfactura
                    Return CStr(cmd.ExecuteScalar())
                Catch ex As Exception
                    datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Returns every header and detail field to its default: the placeholder "0" or "MXN" in the
    ''' combos, "0" in the numeric boxes, and a currency-formatted zero in both totals. dgPagos is
    ''' not touched.
    ''' </summary>
    Private Sub LimpiaTodo()

        txtidComplementoPago.Text = ""
        txtFecha.Text = ""
        cbFormaPago.SelectedValue = "0"
        cbMoneda.SelectedValue = "MXN"
        txtTipoCambio.Text = "0"
        txtMonto.Text = "0"
        txtNumOperacion.Text = ""
        txtRfcEmisorCtaOrd.Text = ""
        txtNomBancoOrdExt.Text = ""
        txtCtaOrdenante.Text = ""
        txtRfcEmisorCtaBen.Text = ""
        txtCtaBeneficiario.Text = ""
        cbTipoCadenaPago.SelectedValue = "0"
        txtCertPago.Text = ""
        txtCadPago.Text = ""
        txtSelloPago.Text = ""

        txtidFacturaRelacionada.Text = "0"
        ' Setting RowCount to zero clears the detail grid; DataGridView allows this only while the
        ' grid has no DataSource.
        dgPagosDetalle.RowCount = 0
        txtUUID.Text = ""
        txtSerie.Text = ""
        txtFolio.Text = ""
        cbMonedaDR.SelectedValue = "MXN"
        txtTipoCambioDR.Text = "0"
        cbMetodoPagoDR.SelectedValue = "0"
        txtNumParcialidad.Text = "0"
        txtImpSaldoAnt.Text = "0"
        txtImpPagado.Text = "0"
        txtImpSaldoInsoluto.Text = "0"
        txtTotalFactura.Text = Format(0, "c")
        txtTotalPagado.Text = Format(0, "c")

    End Sub

    ''' <summary>
    ''' This handler is attached to btnNuevo's Click and only clears the form.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnNuevo.Click
        LimpiaTodo()
    End Sub

    ''' <summary>
    ''' Confirmation is asked only when dgPagos has no rows; otherwise the form closes at once.
    ''' </summary>
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click

        If dgPagos.RowCount = 0 Then
            If MessageBox.Show("No se ha agregado ningún pago.¿Quiere salir de esta pantalla? ", "Cerrar pagos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            Else
                Exit Sub
            End If
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Reads every FacturasComplementoPagos row for the stored invoice id and appends it to
    ''' dgPagos. Existing rows are not cleared first, so a second call would list each payment
    ''' twice.
    ''' </summary>
    Private Sub CargarDetalles()

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Using cmd As New SqlClient.SqlCommand
                    With cmd
                        .CommandType = CommandType.Text

                        .CommandText = "SELECT idComplementoPago  " & _
                                          ",idFactura  " & _
                                          ",idFormaPago  " & _
                                          ",Moneda  " & _
                                          ",FechaPago  " & _
                                          ",NumOperacion  " & _
                                          ",Monto  " & _
                                          ",isnull(TipoCambio,0) as TipoCambio  " & _
                                          ",isnull(RfcEmisorCtaOrd,'') as  RfcEmisorCtaOrd  " & _
                                          ",isnull(NomBancoOrdExt,'') as NomBancoOrdExt  " & _
                                          ",isnull(CtaOrdenante,'') as CtaOrdenante  " & _
                                          ",isnull(RfcEmisorCtaBen,'') as RfcEmisorCtaBen  " & _
                                          ",isnull(CtaBeneficiario,'') as CtaBeneficiario  " & _
                                          ",isnull(TipoCadenaPago,'0') as TipoCadenaPago  " & _
                                          ",isnull(CertPago,'') as CertPago  " & _
                                          ",isnull(CadPago,'') as CadPago  " & _
                                          ",isnull(SelloPago,'') as SelloPago  " & _
                                     "FROM FacturasComplementoPagos  " & _
                                        "Where idFactura = @idFact  "

                        .Parameters.AddWithValue("@idFact", vidFact)
                        .Connection = cn

                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                        Using myd As SqlClient.SqlDataReader = .ExecuteReader

                            Do While myd.Read()
                                With dgPagos.Rows
                                    ' Values are added by position, so dgPagos must have its
                                    ' columns in this order: id, operation number, amount.
                                    .Add(myd("idComplementoPago"), myd("NumOperacion"), myd("Monto"))
                                End With

                            Loop
                            myd.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If cn.State = ConnectionState.Open Then cn.Close()
            End Try
        End Using

    End Sub


    ''' <summary>
    ''' A clicked header row or row header gives a negative index and is ignored. Only the
    ''' clEliminar column deletes a row, and the total is recomputed right after.
    ''' </summary>
    Private Sub dgLeyendasFiscales_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgPagosDetalle.CellContentClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If dgPagosDetalle.Columns(e.ColumnIndex).Name = "clEliminar" Then
            dgPagosDetalle.Rows.RemoveAt(e.RowIndex)
            ActualizaTotalPagado()
        End If
    End Sub

    ''' <summary>
    ''' Each clImpPagado value is rounded to two decimals before it is added, and the sum is rounded
    ''' again. For example, 100.456 and 50.333 become 100.46 and 50.33, giving 150.79, which is
    ''' shown in the current culture's currency format. A cell that CDbl cannot convert throws here,
    ''' since nothing catches it.
    ''' </summary>
    Private Sub ActualizaTotalPagado()

        Dim TotalPagado As Double = 0
        For i As Integer = 0 To dgPagosDetalle.Rows.Count - 1
            TotalPagado += Math.Round(CDbl(dgPagosDetalle.Rows(i).Cells("clImpPagado").Value), 2)
        Next

        txtTotalPagado.Text = Format(Math.Round(TotalPagado, 2), "c")

    End Sub

    ''' <summary>
    ''' The same handler serves both the exchange-rate box and the amount box; NumConFracTextBox
    ''' decides which keystrokes they accept.
    ''' </summary>
    Private Sub txtTipoCambio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTipoCambio.KeyPress, txtMonto.KeyPress
        ModuleGenerales.NumConFracTextBox(sender, e)
    End Sub

    ''' <summary>
    ''' The grid is hidden first and shown again, with a fresh search, only when the folio box
    ''' already holds text.
    ''' </summary>
    Private Sub txtFolio_Enter(sender As Object, e As EventArgs) Handles txtFolio.Enter
        dgFacturas.Visible = False
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            BuscarFacturas()
        Else
            dgFacturas.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus into the result grid so an invoice can be picked with the keyboard.
    ''' </summary>
    Private Sub txtFolio_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFolio.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            dgFacturas.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Every change to the text runs a new database query, and clearing the box hides the results.
    ''' </summary>
    Private Sub txtFolio_TextChanged(sender As Object, e As EventArgs) Handles txtFolio.TextChanged
        If txtFolio.Text.Length > 0 Then
            dgFacturas.Visible = True
            BuscarFacturas()
        Else
            dgFacturas.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Lists the company's invoices that are active (Estatus 'A' or null), have a UUID and are
    ''' income type ('I', null or blank), limited to clients with the stored RFC. Each row also gets
    ''' SaldoPendiente, computed as Total minus fnFacturaTotalCobrado. With text in the folio box,
    ''' for example "12", the pattern "%12%" matches any folio or UUID containing 12. Results are
    ''' ordered by date.
    ''' </summary>
    Private Sub BuscarFacturas()

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try
                Dim sSQLstring As StringBuilder = New StringBuilder()
                sSQLstring.Append("SELECT idFactura,Folio, isnull(Serie,'') as Serie, Fecha, Total, UUID, Total - dbo.fnFacturaTotalCobrado(idFactura) as SaldoPendiente ")
                sSQLstring.Append("FROM Facturas F, Cliente C ")
                sSQLstring.Append("Where isNull(F.Estatus,'A') = 'A' and isnull(UUID,'') <> '' and F.idEmpresa =")
                sSQLstring.Append(DatosEmpresa.idEmpresa)
                sSQLstring.Append(" and (isnull(TipoComprobante,'I') ='I' or RTRIM(LTRIM(TipoComprobante)) ='') and C.idCliente=F.idCliente ")
                sSQLstring.Append(" and C.RFC = @RFC")

                If txtFolio.Text.Trim.Length > 0 Then
                    sSQLstring.Append(" and (Folio like @Folio ")
                    sSQLstring.Append(" Or  UUID like @Folio) ")
                End If
                sSQLstring.Append(" ORDER BY Fecha")

                Using cmd As New SqlClient.SqlCommand(sSQLstring.ToString, cn)
                    ' If the RFC is Nothing, an empty string is bound instead, because a parameter
                    ' whose value is Nothing is not sent and the command would fail.
                    cmd.Parameters.AddWithValue("@RFC", If(vRFCCliente, ""))
                    If txtFolio.Text.Trim.Length > 0 Then
                        cmd.Parameters.AddWithValue("@Folio", "%" & txtFolio.Text.Trim & "%")
                    End If
                    Dim dtFacturas As New DataTable
                    Using da As New SqlClient.SqlDataAdapter(cmd)
                        da.Fill(dtFacturas)
                    End Using
                    dgFacturas.DataSource = dtFacturas
                End Using
                ' These columns are found by the names the SELECT returns, so renaming an alias
                ' means changing these lines too. A missing name throws and is reported by the
                ' Catch.
                dgFacturas.Columns("idFactura").Visible = False
                dgFacturas.Columns("Total").DefaultCellStyle.Format = "###,###,##0.00"
                dgFacturas.Columns("SaldoPendiente").DefaultCellStyle.Format = "###,###,##0.00"
                dgFacturas.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("SaldoPendiente").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgFacturas.Columns("Fecha").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' Clears the default selection so no invoice appears chosen until the user picks
                ' one.
                dgFacturas.ClearSelection()

                sSQLstring = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub
End Class
