' Loads an invoice's header and line items into a form and shows its totals. The search button
' first reads the XML path, series and folio for the typed id, then calls BuscarDetalles, which
' clears the grid and adds one computed row per detail record. After each row, ActualizaTotal
' re-sums the grid's named columns into the total boxes and writes the total in words, so the
' grid's column order must match the argument order used in BuscarDetalles. ValidaCamposEncabezado
' checks that the header boxes are filled.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

Partial Public Class frmAddendaTordatra33
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents txtdelivery_date As Telerik.WinControls.UI.RadTextBox
    Public WithEvents txtporcentaje_iva As Telerik.WinControls.UI.RadTextBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label

    ''' <summary>
    ''' The shape and border are set before InitializeComponent, and the id string is kept in
    ''' vidFact.
    ''' </summary>
    Public Sub New(ByVal idFact As String)

        ' Llamada necesaria para el diseñador.
        MyBase.New()

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        vidFact = idFact

        InitializeComponent()
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shared by the folio and retention boxes, which both go through SoloEnterosPositivos.
    ''' </summary>
    Private Sub RadTextBox3_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolio.KeyPress, txtretencion.KeyPress
        'Solo da acceso a la captura de numeros y la tecla retroceso
        SoloEnterosPositivos(sender, e)
    End Sub

    ''' <summary>
    ''' Reads each detail line for the invoice, derives its amounts and appends a grid row. Example:
    ''' quantity 2, unit price 100, 10% discount and IEPS 0 give 200 before discount, a discount of
    ''' 20 and a subtotal of 180. With IVA 28.8 and no withholdings, the row total is 208.8.
    ''' </summary>
    Public Sub BuscarDetalles(ByVal idFact As Integer)
        Dim SubTotal As Double
        Dim IEPS As Double
        Dim Importe As Double
        Dim SubTotalSinDesc As Double
        Dim Descuento As Double
        Dim Cantidad As Double
        Dim ValorUnitario As Double
        Dim PorcentajeDescuento As Double
        Dim RetIVA As Double
        Dim ISR As Double
        Dim IMCD As Double
        Dim ISSH As Double
        Dim Total As Double
        Dim IVA As Double
        Dim UnidadMedida As String
        Dim Observaciones As String

        ' Empties the grid first so a repeated search replaces the rows rather than appending to
        ' them.
        dgDetalle.RowCount = 0

        Using oConn As New SqlConnection(StringConection)
            Try
                Using oCmd As New SqlCommand
                    With oCmd
                        .CommandType = CommandType.Text
                        ' The inner joins drop detail lines whose product or unit of measure has
                        ' no match. Only ISSH, IMCD and Observaciones are null-coalesced, so a
                        ' null in any other numeric column makes CDbl throw and stops loading at
                        ' that row.
                        .CommandText = "SELECT FD.idFacturaDetalle,FD.idFactura,FD.idProducto,FD.Cantidad,FD.PrecioInicial,FD.PrecioFinal,FD.PorcentajeDescuento,FD.ImporteIVA,FD.IEPS,FD.RetIVA,FD.ISR,isnull(FD.ISSH,0) as ISSH,isnull(FD.IMCD,0) as IMCD,isnull(FD.Observaciones,'') as Observaciones, P.Producto, UM.UnidadMedida FROM FacturasDetalle FD, Productos P, UnidadMedida UM Where FD.idFactura = @idFact and FD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "
                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = oConn
                        .Connection.Open()
                        Using oRsConcepto As SqlDataReader = .ExecuteReader
                            While oRsConcepto.Read
                                Cantidad = CDbl(oRsConcepto("Cantidad"))
                                ValorUnitario = CDbl(oRsConcepto("PrecioInicial"))
                                ' PrecioFinal is only shown in the grid and takes no part in the
                                ' computed amounts.
                                Importe = CDbl(oRsConcepto("PrecioFinal"))
                                SubTotalSinDesc = Cantidad * ValorUnitario
                                PorcentajeDescuento = CDbl(oRsConcepto("PorcentajeDescuento"))
                                Descuento = SubTotalSinDesc * (PorcentajeDescuento / 100)
                                IEPS = CDbl(oRsConcepto("IEPS"))
                                ' IEPS is added after the discount, so the discount applies only
                                ' to quantity times unit price.
                                SubTotal = SubTotalSinDesc - Descuento + IEPS
                                IVA = CDbl(oRsConcepto("ImporteIVA"))
                                ISR = CDbl(oRsConcepto("ISR"))
                                IMCD = CDbl(oRsConcepto("IMCD"))
                                ISSH = CDbl(oRsConcepto("ISSH"))
                                RetIVA = CDbl(oRsConcepto("RetIVA"))

                                ' IVA and ISSH raise the line total, while retained IVA, ISR and
                                ' IMCD lower it.
                                Total = SubTotal + IVA - RetIVA - ISR - IMCD + ISSH
                                UnidadMedida = CStr(oRsConcepto("UnidadMedida"))
                                Observaciones = CStr(oRsConcepto("Observaciones"))

                                ' Values are placed by position, so this order must stay in step
                                ' with the grid columns that ActualizaTotal reads by name.
                                dgDetalle.Rows.Add(oRsConcepto("idProducto"), oRsConcepto("Producto"), Cantidad, ValorUnitario, Importe, PorcentajeDescuento, Descuento, IEPS, SubTotalSinDesc, SubTotal, IVA, Total, UnidadMedida, RetIVA, ISR, IMCD, ISSH, Observaciones)
                                ' Because this runs for every row, the totals are rebuilt after
                                ' each addition and the last call covers all rows. With no rows it
                                ' never runs, and the total boxes keep whatever they showed
                                ' before.
                                ActualizaTotal()
                            End While
                            oRsConcepto.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ' On failure the message is shown, and any rows added before the error stay in the
                ' grid.
                MessageBox.Show(ex.Message)

            Finally
                If oConn.State = ConnectionState.Open Then
                    oConn.Close()
                End If
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Looks up the header by the trimmed id text. If several rows match, the last one read wins,
    ''' and if none match, the boxes keep their earlier values.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using oConn As New SqlConnection(StringConection)
            Try
                Dim sbSQL As New StringBuilder
                sbSQL.Append("SELECT RutaXML, Serie, Folio ")
                sbSQL.Append("FROM Facturas  ")
                sbSQL.Append("WHERE idFactura = ")
                sbSQL.Append("@idFactura")

                Using oCmd As New SqlCommand
                    With oCmd
                        .CommandType = CommandType.Text
                        .CommandText = sbSQL.ToString
                        .Parameters.AddWithValue("@idFactura", txtidFactura.Text.Trim)
                        .Connection = oConn
                        .Connection.Open()
                        Using oRsConcepto As SqlDataReader = .ExecuteReader
                            While oRsConcepto.Read
                                txtRutaXML.Text = CStr(oRsConcepto("RutaXML"))
                                txtSerie.Text = CStr(oRsConcepto("Serie"))
                                txtFolio.Text = CStr(oRsConcepto("Folio"))
                            End While
                            oRsConcepto.Close()
                        End Using
                    End With
                End Using
                sbSQL = Nothing
            Catch ex As Exception
                ' The header boxes are blanked only when the query itself throws.
                txtRutaXML.Text = ""
                txtSerie.Text = ""
                txtFolio.Text = ""
                MessageBox.Show(ex.Message)

            Finally
                If oConn.State = ConnectionState.Open Then
                    oConn.Close()
                End If
            End Try
        End Using
        ' Runs after the header lookup whether or not it found an invoice, so the grid is cleared
        ' and reloaded whenever the id is a valid number.
        Try
            BuscarDetalles(CInt(txtidFactura.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the named grid columns over every row and shows each sum formatted as currency.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim SubTotalSinDesc As Double = 0
        Dim Descuento As Double = 0
        Dim SubTotalDesc As Double = 0
        Dim IVA As Double = 0
        Dim Total As Double = 0
        Dim IEPS As Double = 0
        Dim RetIVA As Double = 0
        Dim ISR As Double = 0
        Dim IMCD As Double = 0
        Dim ISSH As Double = 0

        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            IEPS += dgDetalle.Rows(i).Cells("clIEPS").Value
            SubTotalSinDesc += dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value
            Descuento += dgDetalle.Rows(i).Cells("clDescuento").Value
            SubTotalDesc += dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value
            IVA += dgDetalle.Rows(i).Cells("clIVA").Value
            Total += dgDetalle.Rows(i).Cells("clTotal").Value
            RetIVA += dgDetalle.Rows(i).Cells("clRetencionIVA").Value
            ISR += dgDetalle.Rows(i).Cells("clISR").Value
            IMCD += dgDetalle.Rows(i).Cells("clIMCD").Value
            ISSH += dgDetalle.Rows(i).Cells("clISSH").Value
        Next

        txtSubTotalSinDesc.Text = Format(SubTotalSinDesc, "c")
        txtTotalDescuento.Text = Format(Descuento, "c")
        txtSubTotalConDesc.Text = Format(SubTotalDesc, "c")
        txtTotalIVA.Text = Format(IVA, "c")
        txtTotalIEPS.Text = Format(IEPS, "c")
        ' The grand total is computed from the summed components, using the same signs as the
        ' per-row total.
        txtTotal.Text = Format(SubTotalDesc + IVA - RetIVA - ISR + ISSH - IMCD, "c")
        txtTotalRetIVA.Text = Format(RetIVA, "c")
        txtTotalISR.Text = Format(ISR, "c")
        txtTotalIMCD.Text = Format(IMCD, "c")
        txtTotalISSH.Text = Format(ISSH, "c")

        Dim letras As New Numalet
        letras.MascaraSalidaDecimal = "00/100 M.N."
        letras.SeparadorDecimalSalida = " "
        ' The currency text is turned back into a number by stripping "$" and "," before
        ' conversion, so this relies on the current culture's currency format using those symbols.
        lblCantidadLetras.Text = letras.ToCustomCardinal(CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))).ToUpper
    End Sub

    ''' <summary>
    ''' Returns True only when the retention, brand, invoice id and XML path boxes are all
    ''' non-empty. Whitespace-only text still passes, and Or evaluates every test.
    ''' </summary>
    Private Function ValidaCamposEncabezado() As Boolean
        If String.IsNullOrEmpty(txtretencion.Text) Or
           String.IsNullOrEmpty(txtBrand.Text) Or
           String.IsNullOrEmpty(txtidFactura.Text) Or
           String.IsNullOrEmpty(txtRutaXML.Text) Then
            Return False
        Else
            Return True
        End If
    End Function

End Class
