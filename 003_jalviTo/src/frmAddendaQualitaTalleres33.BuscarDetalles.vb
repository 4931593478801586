' Loads an invoice's header and detail lines from SQL Server into this form and writes the addenda
' back into the invoice's XML file. Load copies the id received by the constructor into
' txtidFactura and clicks btnBuscar. The search fills the XML path, series and folio boxes, then
' calls BuscarDetalles, which rebuilds the grid and calls ActualizaTotal after each row. Saving
' checks the header boxes and has datosGeneralesFactura fill form-level fields (serie, folio,
' fechaSAT, formaPago, idCliente, uuid, tipo). It then calls DeleteAddenda on the XML path, then
' actXML.
Imports ClassCFDi_RALNEZO_V32.ModuleCFDiv32
Imports System.Text
Imports jalviTo.ModuleGenerales
Imports ClassDatos
Imports Telerik.WinControls

Partial Public Class frmAddendaQualitaTalleres33
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' The id is stored as text in vidFact before InitializeComponent runs. The Load handler later
    ''' copies it into txtidFactura, so the form starts its search on that invoice.
    ''' </summary>
    Public Sub New(ByVal idFact As String)
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        vidFact = idFact
        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub


    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to txtFolio and passes each keystroke to
    ''' SoloEnterosPositivos for filtering.
    ''' </summary>
    Private Sub RadTextBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFolio.KeyPress
        SoloEnterosPositivos(sender, e)
    End Sub

    ''' <summary>
    ''' The grid is emptied first, so each search replaces the rows rather than appending to them.
    ''' IVA, IEPS and the withholdings are read as stored amounts, while the subtotal, discount and
    ''' line total are recomputed here.
    ''' </summary>
    Public Sub BuscarDetalles(ByVal idFact As Integer)
        dgDetalle.RowCount = 0
        Dim vCantidad, vPrecioInicial, vPrecioFinal, vRetencionIVA, vImporteIVA, vImporteIEPS, vPorcentajeDescuento, _
        vImporteDescuento, vISR, vIMCD, vISSH, vSubTotal, vSubTotalConDescuento, vTotal As Double
        Dim vObservaciones, uMedida As String
        Using con As New SqlClient.SqlConnection(StringConection)
            Try
                Using com As New SqlClient.SqlCommand
                    With com
                        .CommandType = CommandType.Text
                        ' Inner joins drop any line whose product or unit of measure is missing.
                        ' Only ISSH, IMCD and Observaciones are null-coalesced. A null in another
                        ' numeric column raises in the Double assignment, the Catch reports
                        ' it, and loading stops with the rows added so far.
                        .CommandText = "SELECT FD.idFacturaDetalle,FD.idFactura,FD.idProducto,FD.Cantidad,FD.PrecioInicial,FD.PrecioFinal,FD.PorcentajeDescuento,FD.ImporteIVA,FD.IEPS,FD.RetIVA,FD.ISR,isnull(FD.ISSH,0) as ISSH,isnull(FD.IMCD,0) as IMCD,isnull(FD.Observaciones,'') as Observaciones, P.Producto, UM.UnidadMedida " & _
                            "FROM FacturasDetalle FD, Productos P, UnidadMedida UM " & _
                            "Where FD.idFactura = @idFact and FD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "
                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = con
                        .Connection.Open()
                        Using iReader As SqlClient.SqlDataReader = .ExecuteReader
                            Do While iReader.Read
                                vCantidad = iReader.Item("Cantidad")
                                vPrecioInicial = iReader.Item("PrecioInicial")
                                vPrecioFinal = iReader.Item("PrecioFinal")

                                ' For example, Cantidad 2 at PrecioInicial 100 gives SubTotal 200.
                                ' A 10 percent discount gives 20, and IEPS 5 makes
                                ' SubTotalConDescuento 185. With IVA 29.6 and the withholdings and
                                ' ISSH at zero, Total is 214.6. PrecioFinal is shown but takes no
                                ' part in these figures.
                                vSubTotal = vCantidad * vPrecioInicial
                                vPorcentajeDescuento = iReader.Item("PorcentajeDescuento")
                                vImporteDescuento = vSubTotal * (vPorcentajeDescuento / 100)
                                vImporteIEPS = iReader.Item("IEPS")
                                vSubTotalConDescuento = vSubTotal - vImporteDescuento + vImporteIEPS

                                vImporteIVA = iReader.Item("ImporteIVA")
                                vISR = iReader.Item("ISR")
                                vIMCD = iReader.Item("IMCD")
                                vISSH = iReader.Item("ISSH")

                                vRetencionIVA = iReader.Item("RetIVA")
                                vTotal = vSubTotalConDescuento + vImporteIVA - vRetencionIVA - vISR - vIMCD + vISSH
                                uMedida = iReader.Item("UnidadMedida")
                                vObservaciones = iReader.Item("Observaciones")
                                ' The values go into the grid's columns by position.
                                ' ActualizaTotal reads them back by column name
                                ' (clSubTotalSinDesc, clDescuento, clIVA and so on), so changing
                                ' this argument order or the column order changes the totals.
                                dgDetalle.Rows.Add(iReader.Item("idProducto"), _
                                    iReader.Item("Producto"), _
                                    vCantidad, _
                                    vPrecioInicial, _
                                    vPrecioFinal, _
                                    vPorcentajeDescuento, _
                                    vImporteDescuento, _
                                    vImporteIEPS, _
                                    vSubTotal, _
                                    vSubTotalConDescuento, _
                                    vImporteIVA, _
                                    vTotal, _
                                    uMedida, _
                                    vRetencionIVA, _
                                    vISR, _
                                    vIMCD, _
                                    vISSH, _
                                    vObservaciones)
                                ' ActualizaTotal sums every row in the grid each time it runs, so
                                ' the totals are complete once the last row has been added.
                                Call ActualizaTotal()
                            Loop
                            iReader.Close()
                        End Using
                    End With
                End Using

            Catch ex As Exception
                ' Any failure is shown in a message box titled with the company name. Rows already
                ' added stay in the grid.
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Closing the connection here ends it even when the reader throws. The Using block
                ' then disposes it.
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Fills the header boxes for the id typed in txtidFactura and then loads its detail lines.
    ''' When the query finds no row, the three boxes keep whatever values they held before.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Dim sentencia As StringBuilder

        Using con As New SqlClient.SqlConnection(StringConection)
            Try
                sentencia = New StringBuilder
                sentencia.Append("SELECT RutaXML, Serie, Folio ")
                sentencia.Append("FROM Facturas  ")
                sentencia.Append("WHERE idFactura = @idFactura")
                Using comando As New SqlClient.SqlCommand
                    With comando
                        .CommandType = CommandType.Text
                        .CommandText = sentencia.ToString
                        ' The trimmed text is sent as a string parameter and SQL Server converts
                        ' it for the comparison. Text that cannot convert makes the query fail,
                        ' and the Catch clears the three boxes.
                        .Parameters.AddWithValue("@idFactura", txtidFactura.Text.Trim())
                        .Connection = con
                        .Connection.Open()
                        Using ireader As SqlClient.SqlDataReader = .ExecuteReader
                            Do While ireader.Read
                                ' A null RutaXML, Serie or Folio fails to convert into the Text
                                ' property. That goes to the Catch, which blanks all three boxes.
                                txtRutaXML.Text = ireader.Item("RutaXML")
                                txtSerie.Text = ireader.Item("Serie")
                                txtFolio.Text = ireader.Item("Folio")
                            Loop
                            ireader.Close()
                        End Using
                    End With
                End Using
                sentencia = Nothing
            Catch ex As Exception
                txtRutaXML.Text = ""
                txtSerie.Text = ""
                txtFolio.Text = ""
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
            End Try
        End Using
        ' This runs even when the header query found no row or failed. CInt is reached only
        ' when the text is numeric.
        If IsNumeric(txtidFactura.Text) AndAlso CInt(txtidFactura.Text) > 0 Then
            BuscarDetalles(CInt(txtidFactura.Text))
        Else
            datos.ShowErrorMessage("Teclee numero de factura correcto.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Recomputes every summary box from the grid cells, so its result depends only on the rows
    ''' present, not on the order they were added.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim i As Integer

        Dim vAcumulaTotal As Double = 0
        Dim vAcumulaTotalSinDescuento As Double = 0
        Dim vAcumuladoImporteDescuento As Double = 0
        Dim vAcumulaTotalConDescuento As Double = 0
        Dim vAcumuladoImporteIVA As Double = 0
        Dim vAcumulaTotalIEPS As Double = 0
        Dim vAcumulaRetencionIVA As Double = 0
        Dim vAcumulaISR As Double = 0
        Dim vAcumulaIMCD As Double = 0
        Dim vAcumulaISSH As Double = 0
        For i = 0 To dgDetalle.Rows.Count - 1
            vAcumulaTotalIEPS = vAcumulaTotalIEPS + dgDetalle.Rows(i).Cells("clIEPS").Value
            vAcumulaTotalSinDescuento = vAcumulaTotalSinDescuento + dgDetalle.Rows(i).Cells("clSubTotalSinDesc").Value
            vAcumuladoImporteDescuento = vAcumuladoImporteDescuento + dgDetalle.Rows(i).Cells("clDescuento").Value
            vAcumulaTotalConDescuento = vAcumulaTotalConDescuento + dgDetalle.Rows(i).Cells("clSubTotalConDesc").Value
            vAcumuladoImporteIVA = vAcumuladoImporteIVA + dgDetalle.Rows(i).Cells("clIVA").Value
            vAcumulaTotal = vAcumulaTotal + dgDetalle.Rows(i).Cells("clTotal").Value
            vAcumulaRetencionIVA = vAcumulaRetencionIVA + dgDetalle.Rows(i).Cells("clRetencionIVA").Value
            vAcumulaISR = vAcumulaISR + dgDetalle.Rows(i).Cells("clISR").Value
            vAcumulaIMCD = vAcumulaIMCD + dgDetalle.Rows(i).Cells("clIMCD").Value
            vAcumulaISSH = vAcumulaISSH + dgDetalle.Rows(i).Cells("clISSH").Value
        Next
        ' Format "c" uses the current culture's currency format. The amount-in-words step below
        ' depends on that output.
        txtSubTotalSinDesc.Text = Format(vAcumulaTotalSinDescuento, "c")
        txtTotalDescuento.Text = Format(vAcumuladoImporteDescuento, "c")
        txtSubTotalConDesc.Text = Format(vAcumulaTotalConDescuento, "c")
        txtTotalIVA.Text = Format(vAcumuladoImporteIVA, "c")
        txtTotalIEPS.Text = Format(vAcumulaTotalIEPS, "c")
        ' The total shown is rebuilt from the column sums using the same signs as the per-row
        ' formula in BuscarDetalles: add IVA and ISSH, subtract retained IVA, ISR and IMCD.
        txtTotal.Text = Format(vAcumulaTotalConDescuento + vAcumuladoImporteIVA - vAcumulaRetencionIVA - vAcumulaISR + vAcumulaISSH - vAcumulaIMCD, "c")
        txtTotalRetIVA.Text = Format(vAcumulaRetencionIVA, "c")
        txtTotalISR.Text = Format(vAcumulaISR, "c")
        txtTotalIMCD.Text = Format(vAcumulaIMCD, "c")
        txtTotalISSH.Text = Format(vAcumulaISSH, "c")

        Dim numalet As New Numalet
        numalet.MascaraSalidaDecimal = "00/100 M.N."
        numalet.SeparadorDecimalSalida = " "
        ' The "$" sign and the commas are stripped from the formatted total so CDbl can parse it.
        ' For example, "$1,234.50" becomes "1234.50" before Numalet turns it into words. The text
        ' is then upper-cased.
        lblCantidadLetras.Text = numalet.ToCustomCardinal(CDbl(txtTotal.Text.Replace("$", "").Replace(",", ""))).ToUpper
    End Sub
    ''' <summary>
    ''' Returns False when either the invoice id or the XML path box is empty. Text made only of
    ''' spaces still passes. Or evaluates both tests, which here only costs a second check.
    ''' </summary>
    Private Function ValidaCamposEncabezado() As Boolean

        If String.IsNullOrEmpty(txtidFactura.Text) Or _
           String.IsNullOrEmpty(txtRutaXML.Text) Then
            Return False
        End If
        Return True
    End Function

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        If ValidaCamposEncabezado() Then
            ' The form-level header fields are loaded first. The existing addenda is then
            ' removed from the XML before actXML runs.
            Try
                Call datosGeneralesFactura()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                ' Returning here leaves the XML file untouched when the invoice's general data
                ' could not be read.
                Return
            End Try
            Call DeleteAddenda(txtRutaXML.Text)
            Call actXML()
            ' The mail button is enabled only after actXML has returned from a save.
            btnMail.Enabled = True
        Else
            datos.ShowErrorMessage("Información incompleta.", DatosEmpresa.Nombre)
        End If
    End Sub
    Private Sub txtNumeroInterno_MouseEnter(sender As Object, e As EventArgs) Handles NumeroInterno.MouseEnter
        ' Chr(13) breaks the tooltip into one line per code.
        Dim titulo As String = "01 (Talleres)" & Chr(13) & _
                                "48 (Talleres de Eq. Pesado)" & Chr(13)

        ToolTip1.SetToolTip(NumeroInterno, titulo)
    End Sub

    ''' <summary>
    ''' The two combo boxes are set to their first items before the search runs. PerformClick then
    ''' drives the full header-and-detail load, so the form opens already populated.
    ''' </summary>
    Private Sub frmAddendaQualitaTalleres_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        idArea.SelectedIndex = 0
        idRevision.SelectedIndex = 0
        txtidFactura.Text = vidFact
        btnBuscar.PerformClick()
    End Sub

    Private Sub TpoCdgIntEmi_MouseEnter(sender As Object, e As EventArgs) Handles TpoCdgIntEmi.MouseEnter
        ' The tooltip text is split over two lines with Chr(13).
        Dim titulo As String = "Clave que la aseguradora asigna al proveedor, " & Chr(13) & _
                               "para su identificación." & Chr(13)
        ToolTip1.SetToolTip(TpoCdgIntEmi, titulo)
    End Sub
    ''' <summary>
    ''' Reads the invoice's document type, series, folio, SAT date, payment form, client and UUID
    ''' into form-level fields for actXML to use. If no row matches, those fields keep their
    ''' previous values.
    ''' </summary>
    Private Sub datosGeneralesFactura()
        Dim com As String = ""
        Dim sentencia As StringBuilder

        Using con As New SqlClient.SqlConnection(StringConection)
            Try
                sentencia = New StringBuilder
                sentencia.Append("SELECT F.idTipoDocumento,TipoDocumento, F.Serie, F.Folio, F.FechaSAT, ")
                sentencia.Append("FP.FormaPago, F.idCliente, UUID ")
                sentencia.Append("FROM Facturas F, TipoDocumento TD, FormaPago33 FP ")
                sentencia.Append("WHERE F.idTipoDocumento = TD.idTipoDocumento AND  ")
                sentencia.Append("F.idFormaPago = FP.idFormaPago AND  F.idFactura = @idFactura")
                Using comando As New SqlClient.SqlCommand
                    With comando
                        .CommandType = CommandType.Text
                        .CommandText = sentencia.ToString
                        .Parameters.AddWithValue("@idFactura", txtidFactura.Text.Trim())
                        .Connection = con
                        .Connection.Open()
                        Using ireader As SqlClient.SqlDataReader = .ExecuteReader
                            Do While ireader.Read
                                ' The type name is upper-cased so the Contains tests below can use
                                ' upper-case words.
                                com = UCase(ireader.Item("TipoDocumento"))
                                serie = UCase(ireader.Item("Serie"))
                                folio = ireader.Item("Folio")
                                fechaSAT = ireader.Item("FechaSAT")
                                formaPago = ireader.Item("FormaPago")
                                idCliente = ireader.Item("idCliente")
                                uuid = ireader.Item("UUID")
                            Loop
                            ireader.Close()
                        End Using
                    End With
                End Using
                ' CARGO is tested before CREDITO. For example, "Nota de Cargo" becomes "NOTA DE
                ' CARGO" and maps to "56". A type with neither word, or no row at all (com stays
                ' empty), maps to "33".
                If com.Contains("CARGO") Then
                    tipo = "56"
                ElseIf com.Contains("CREDITO") Then
                    tipo = "61"
                Else
                    tipo = "33"
                End If
                sentencia = Nothing
            Catch ex As Exception
                ' Throw re-raises the original exception, so btnGuardar_Click reports it and stops
                ' before changing the XML.
                Throw
            Finally
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
            End Try
        End Using


    End Sub


End Class
