' Loads one invoice's header and line items from the database into this form, lets the user type a
' purchase order number for each line, and writes an Addenda_ZF_Detecno block into the invoice's
' XML file. On load, the id passed to the constructor goes into the search box and the search
' button is clicked. The search reads the XML path, the amount in words, the series and the folio,
' then fills the grid through BuscarDetalles. Saving checks the header fields and the order
' numbers, then reads currency, series and folio into form fields through datosGeneralesFactura.
' It then calls DeleteAddenda on the XML path, and actXML appends the new addenda under
' cfdi:Comprobante and saves the file in place.
Imports System.Xml
Imports System.Data.SqlClient
Imports System.Text
Imports System.Xml.XPath
Imports ClassCFDiv33
Imports ClassDatos
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports Telerik.WinControls

Public Class frmAddendaZF33
    Inherits Telerik.WinControls.UI.ShapedForm
    ''' <summary>
    ''' Holds the id given to the constructor until the Load handler copies it into txtidFactura.
    ''' </summary>
    Dim vidFact As String
    ''' <summary>
    ''' Filled by datosGeneralesFactura and read by actXML, so that method must run first;
    ''' btnGuardar_Click treats Moneda left as Nothing as a failed header read.
    ''' </summary>
    Dim tipo, serie, folio, fechaSAT, formaPago, idCliente, uuid, TotalLetras, Moneda As String

    Sub New(ByVal idFact As String)

        ' Llamada necesaria para el diseñador.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ' The search is not run here; the Load handler starts it after the controls exist.
        vidFact = idFact
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Reads the header row for the typed id, then loads the detail rows; if the query throws, the
    ''' message is shown and the details are not loaded.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using _sqlconn As New SqlConnection(StringConection)
            Try
                'Datos generales'
                Dim sqlQuery As New StringBuilder
                sqlQuery.Append("SELECT RutaXML, TotalLetras, Serie, Folio ")
                sqlQuery.Append("FROM Facturas  ")
                sqlQuery.Append("WHERE idFactura = @idFactura")

                Using sqlcmdEncabezado As New SqlCommand()
                    With sqlcmdEncabezado
                        .CommandType = CommandType.Text
                        .CommandText = sqlQuery.ToString
                        .Parameters.AddWithValue("@idFactura", txtidFactura.Text.Trim())
                        .Connection = _sqlconn
                        .Connection.Open()

                        Using dr As SqlDataReader = .ExecuteReader
                            ' If several rows match, the last one wins; if none match, the text
                            ' boxes keep their previous values.
                            While dr.Read
                                ' A NULL column cannot convert to String, so it throws and ends up
                                ' in the Catch below.
                                txtRutaXML.Text = dr("RutaXML")
                                lblCantidadLetras.Text = dr("TotalLetras")
                                txtSerie.Text = dr("Serie")
                                txtFolio.Text = dr("Folio")
                            End While
                            dr.Close()
                        End Using
                    End With
                End Using
                sqlQuery = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Return
            Finally
                If _sqlconn.State = ConnectionState.Open Then
                    _sqlconn.Close()
                End If

            End Try
        End Using
        Dim idFactura As Integer
        ' Example: "12" parses and loads details for invoice 12, while "0", "-3" or "abc" show the
        ' error message instead.
        If Integer.TryParse(txtidFactura.Text, idFactura) AndAlso idFactura > 0 Then
            BuscarDetalles(idFactura)
        Else
            datos.ShowErrorMessage("Teclee numero de factura correcto.", DatosEmpresa.Nombre)
        End If

    End Sub

    ''' <summary>
    ''' Clears the grid, joins the invoice's detail rows with their product and unit of measure, and
    ''' adds one grid row per detail with computed amounts.
    ''' </summary>
    Public Sub BuscarDetalles(ByVal idFact As Integer)
        dgDetalle.RowCount = 0

        Using _sqlconn As New SqlConnection(StringConection)
            Try
                Dim cantidad As Double
                Dim iva As Double
                Dim precioFinal As Double
                Dim subtotal As Double
                Dim total As Double
                Dim unidadMedida As String

                Using sqlcmdDetalle As New SqlCommand
                    With sqlcmdDetalle
                        .CommandType = CommandType.Text
                        ' The unit value before taxes: PrecioFinal already holds the VAT that ImporteIVA adds.
                        .CommandText = "SELECT FD.idFacturaDetalle,FD.idFactura,FD.idProducto,FD.Cantidad,FD.PrecioInicial as PrecioFinal,FD.ImporteIVA, P.Producto,  UM.UnidadMedida FROM FacturasDetalle FD, Productos P, UnidadMedida UM Where FD.idFactura = @idFact and FD.idProducto = P.idProducto and P.idUnidadMedida=UM.idUnidadMedida "
                        .Parameters.AddWithValue("@idFact", idFact)
                        .Connection = _sqlconn
                        .Connection.Open()

                        Using dr As SqlDataReader = .ExecuteReader
                            While dr.Read

                                cantidad = dr.Item("Cantidad")
                                precioFinal = dr.Item("PrecioFinal")
                                ' Example: quantity 3 at 10.50 gives subtotal 31.50; with
                                ' ImporteIVA 5.04 the row total is 36.54.
                                subtotal = precioFinal * cantidad
                                iva = dr.Item("ImporteIVA")
                                total = subtotal + iva
                                unidadMedida = dr("UnidadMedida")

                                ' The second cell is added empty and is the one left for the user
                                ' to fill in.
                                dgDetalle.Rows.Add(dr("idProducto"), "", dr("Producto"), cantidad, precioFinal, subtotal, iva, total, unidadMedida)
                                ' Recomputes the sums over every row added so far, so after the
                                ' last row the totals cover the whole grid.
                                ActualizaTotal()
                            End While
                            dr.Close()

                        End Using
                    End With
                End Using

            Catch ex As Exception
                ' On failure, partial rows are discarded and the totals are reset to zero.
                dgDetalle.RowCount = 0
                ActualizaTotal()
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If _sqlconn.State = ConnectionState.Open Then
                    _sqlconn.Close()
                End If
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Sums the subtotal and VAT columns over all grid rows and shows them in the current culture's
    ''' currency format.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim Subtotal As Double = 0
        Dim iva As Double = 0
        Dim total As Double = 0
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            Subtotal += dgDetalle.Rows(i).Cells("clSubTotal").Value
            iva += dgDetalle.Rows(i).Cells("clIVA").Value
            total += dgDetalle.Rows(i).Cells("clTotal").Value
        Next

        txtSubTotal.Text = Format(Subtotal, "c")
        txtTotalIVA.Text = Format(iva, "c")
        ' The displayed total is rebuilt from the two sums; since each row's total is its subtotal
        ' plus VAT, this matches summing the total column.
        txtTotal.Text = Format(Subtotal + iva, "c")

    End Sub

    ''' <summary>
    ''' Only checks for empty text, so a path or id made of spaces still passes.
    ''' </summary>
    Private Function ValidaCamposEncabezado() As Boolean
        If String.IsNullOrEmpty(txtidFactura.Text) Or _
           String.IsNullOrEmpty(txtRutaXML.Text) Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns False if any row has an empty order-number cell; every row is checked even after one
    ''' fails.
    ''' </summary>
    Private Function ValidaNumeroOrdenCompra() As Boolean
        Dim Bandera As Boolean = True
        For i As Integer = 0 To dgDetalle.Rows.Count - 1
            If dgDetalle.Rows(i).Cells("clNumOC").Value = "" Then
                Bandera = False
            End If

        Next

        Return Bandera
    End Function

    ''' <summary>
    ''' Reads document type, series, folio, SAT date, payment form, client, UUID and currency
    ''' abbreviation for the invoice into the form's fields.
    ''' </summary>
    Private Sub datosGeneralesFactura()
        Dim tipo As String
        ' Reset first so that a missing row leaves Moneda as Nothing. Moneda.Contains then throws,
        ' the Catch runs, and the caller stops.
        Moneda = Nothing
        Using _sqlconn As New SqlConnection(StringConection)
            Try

                'Datos generales'
                Dim sqlQuery As New StringBuilder
                sqlQuery.Append("SELECT F.idTipoDocumento,TipoDocumento, F.Serie, F.Folio, F.FechaSAT, M.Abreviatura as Moneda,")
                sqlQuery.Append("FP.FormaPago, F.idCliente, isnull(UUID,'') as UUID ")
                sqlQuery.Append("FROM Facturas F, TipoDocumento TD, FormaPago33 FP, Monedas M ")
                sqlQuery.Append("WHERE F.idTipoDocumento = TD.idTipoDocumento AND F.idMoneda = M.idMoneda And ")
                sqlQuery.Append("F.idFormaPago = FP.idFormaPago AND  F.idFactura = @idFactura")

                Using sqlcmdEncabezado As New SqlCommand()
                    With sqlcmdEncabezado
                        .CommandType = CommandType.Text
                        .CommandText = sqlQuery.ToString
                        .Parameters.AddWithValue("@idFactura", txtidFactura.Text.Trim())
                        .Connection = _sqlconn
                        .Connection.Open()

                        Using dr As SqlDataReader = .ExecuteReader
                            While dr.Read
                                ' This assigns a local variable, not the form's tipo field.
                                tipo = UCase(dr("TipoDocumento"))
                                Me.serie = UCase(dr("Serie"))
                                folio = dr("Folio")
                                fechaSAT = dr("FechaSAT")
                                formaPago = dr("FormaPago")
                                idCliente = dr("idCliente")
                                ' The query turns a NULL UUID into an empty string, so this
                                ' conversion does not fail.
                                uuid = dr("UUID")
                                Moneda = dr("Moneda")
                            End While
                            dr.Close()
                        End Using
                    End With
                End Using
                ' Any abbreviation containing "M" becomes "MXP", e.g. "MN" gives "MXP", while
                ' "USD" stays as read.
                If Moneda.Contains("M") Then
                    Moneda = "MXP"
                End If
                sqlQuery = Nothing

            Catch ex As Exception
                Moneda = Nothing
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If _sqlconn.State = ConnectionState.Open Then
                    _sqlconn.Close()
                End If

            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Order matters: validate, load header data into fields, stop if the currency read failed,
    ''' call DeleteAddenda on the file, then write the new addenda.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        If ValidaCamposEncabezado() Then
            'Verificamos que existan los números de orden de compra'
            If ValidaNumeroOrdenCompra() = False Then
                datos.ShowErrorMessage("Cada concepto debe llevar su número de orden de compra.", DatosEmpresa.Nombre)
                Return
            End If
            datosGeneralesFactura()
            If Moneda Is Nothing Then Return
            DeleteAddenda(txtRutaXML.Text)
            actXML()
        Else
            datos.ShowErrorMessage("Información incompleta.", DatosEmpresa.Nombre)
        End If
    End Sub

    ''' <summary>
    ''' Restricts keystrokes in the folio box through SoloEnterosPositivos.
    ''' </summary>
    Private Sub RadTextBox3_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtFolio.KeyPress
        SoloEnterosPositivos(CType(sender, Telerik.WinControls.UI.RadTextBox), e)
    End Sub

    ''' <summary>
    ''' Errors are shown in a message box with the exception type, and the file is left as it was.
    ''' </summary>
    Public Sub actXML()
        Dim xDoc As New XmlDocument
        ' With no resolver, loading does not fetch external DTDs or entities.
        xDoc.XmlResolver = Nothing

        Try
            xDoc.Load(txtRutaXML.Text)

            ' Created with the cfdi prefix in the CFD 3 namespace; the child elements below are
            ' created with no namespace.
            Dim addenda As XmlElement = xDoc.CreateElement("cfdi", "Addenda", "http://www.sat.gob.mx/cfd/3")

            Dim addenda_ZF_Detecno As XmlElement = xDoc.CreateElement("Addenda_ZF_Detecno")
            addenda.AppendChild(addenda_ZF_Detecno)


            Dim versionNode As XmlElement = xDoc.CreateElement("Version")
            versionNode.InnerText = "1.0"
            addenda_ZF_Detecno.AppendChild(versionNode)

            Dim monedaNode As XmlElement = xDoc.CreateElement("Moneda")
            monedaNode.InnerText = Me.Moneda
            addenda_ZF_Detecno.AppendChild(monedaNode)

            Dim IDFactura As XmlElement = xDoc.CreateElement("IDFactura")
            ' Example: serie "A " and folio "123" give "A123". Serie was already uppercased when
            ' read.
            IDFactura.InnerText = Me.serie.Trim + Me.folio.Trim
            addenda_ZF_Detecno.AppendChild(IDFactura)

            Dim conceptos As XmlElement = xDoc.CreateElement("Conceptos")
            addenda_ZF_Detecno.AppendChild(conceptos)

            Dim importe As Double
            Dim precio As Double
            For i As Integer = 0 To dgDetalle.RowCount - 1

                ' Importe is the row subtotal, so it is quantity times unit price, not the total
                ' with VAT.
                importe = CDbl(dgDetalle.Rows(i).Cells("clSubTotal").Value)
                precio = CDbl(dgDetalle.Rows(i).Cells("clPrecioFinal").Value)

                Dim concepto As XmlElement = xDoc.CreateElement("Concepto")
                ' Positions are 1-based in grid order; importe and valorUnitario are written with
                ' two decimals, e.g. 31.5 becomes "31.50".
                concepto.SetAttribute("NumPosicion", i + 1)
                concepto.SetAttribute("NumOc", dgDetalle.Rows(i).Cells("clNumOC").Value)
                concepto.SetAttribute("importe", Format(importe, "0.00"))
                concepto.SetAttribute("valorUnitario", Format(precio, "0.00"))
                concepto.SetAttribute("cantidad", dgDetalle.Rows(i).Cells("clCantidad").Value)
                conceptos.AppendChild(concepto)

            Next

            Dim aNodeList As XmlNodeList
            ' Matches by qualified name, so the root must use the "cfdi" prefix. If nothing
            ' matches, the addenda is not attached, yet the file is still saved and success is
            ' reported.
            aNodeList = xDoc.GetElementsByTagName("cfdi:Comprobante")
            For Each aNode As XmlNode In aNodeList
                Dim nuevo As XmlNode = aNode
                nuevo.AppendChild(addenda)
                Exit For
            Next
            ' With PreserveWhitespace False, Save writes indented output.
            xDoc.PreserveWhitespace = False
            ' Overwrites the source XML file at the same path.
            xDoc.Save(txtRutaXML.Text)
            datos.ShowMessage("Addenda guardada correctamente en el archivo " & txtRutaXML.Text, DatosEmpresa.Nombre)

        Catch ex As Exception
            MsgBox(ex.GetType.ToString + vbNewLine + ex.Message.ToString)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Together with CellLeave, makes the grid editable only while a data cell of the order-number
    ''' column is entered; header clicks have RowIndex -1 and are ignored.
    ''' </summary>
    Private Sub dgDetalle_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellClick
        If dgDetalle.Columns(e.ColumnIndex).Name = "clNumOC" Then
            If Not e.RowIndex < 0 Then
                dgDetalle.ReadOnly = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Restores read-only when the order-number cell is left, so other columns stay uneditable
    ''' between edits.
    ''' </summary>
    Private Sub dgDetalle_CellLeave(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellLeave
        If dgDetalle.Columns(e.ColumnIndex).Name = "clNumOC" Then
            If Not e.RowIndex < 0 Then
                dgDetalle.ReadOnly = True
            End If
        End If
    End Sub


    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmAddendaZF33_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtidFactura.Text = vidFact
        ' Triggers the same search a user would, so the form opens already filled for the given
        ' invoice.
        btnBuscar.PerformClick() 'Cargamos los detalles de la factura'
    End Sub
End Class
