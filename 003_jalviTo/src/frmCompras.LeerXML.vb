' Loads a CFDI 3.3 invoice XML into the purchase form, reading the file chosen in OpenFileDialog1
' twice. A streaming XmlTextReader first copies the issuer's Rfc and Nombre into the returned
' TProveedor. The same pass puts the voucher header (payment method and form, discount, subtotal,
' total, folio, date) straight into form controls. XDocument then totals the invoice-level IVA and
' IEPS transfers. Depending on LeerXML, it also walks each Concepto, matches it to a product by
' identifier ("1") or by description ("2"), can insert a missing product after a family dialog,
' and appends a row to dgDetalle.
Imports ClassDatos.datos
Imports ClassCFDi_RALNEZO_V32.TocID
Imports ThoughtWorks.QRCode.Codec
Imports System.Data.SqlClient
Imports Newtonsoft.Json

Partial Public Class frmCompras
    Inherits Telerik.WinControls.UI.ShapedForm

    ''' <summary>
    ''' Only RFC and Nombre travel back in the TProveedor; everything else read from the invoice is
    ''' written directly into form controls and dgDetalle. cbAlmacen should already have a warehouse
    ''' selected, because its SelectedValue is passed to every product lookup and insert.
    ''' </summary>
    Private Function LeerXMLVersion33(ByVal vArchivo As String) As TProveedor

        ' The issuer fields stay unset when the document has no cfdi:Emisor element.
        Dim prov As New TProveedor

        '***************************************************
        'Poner dato global a vacio para no generen errores
        '***************************************************
        ld_idFamiliaNuevaCompra = "0"
        ld_idSubFamiliaNuevaCompra = "0"

        Dim vRutaEnvio As String
        ' Both passes below read this same path.
        vRutaEnvio = OpenFileDialog1.FileName
        Dim r As System.Xml.XmlTextReader = New System.Xml.XmlTextReader(vRutaEnvio)
        Try
        ' Only start-of-element nodes are examined. MoveToNextAttribute moves the reader onto each
        ' attribute, so inside the inner loops r.Name and r.Value refer to that attribute.
        While r.Read()
            Select Case r.NodeType
                Case System.Xml.XmlNodeType.Element
                    If r.Name = "cfdi:Emisor" Then
                        If r.HasAttributes Then
                            While r.MoveToNextAttribute()
                                If r.Name = "Rfc" Then
                                    prov.RFC = r.Value
                                    ' The RFC is also shown in the form as the supplier code.
                                    txtCodigoProveedor.Text = prov.RFC
                                End If
                                If r.Name = "Nombre" Then
                                    prov.Nombre = r.Value
                                End If
                            End While
                        End If
                    End If
                    If r.Name = "cfdi:Comprobante" Then
                        If r.HasAttributes Then
                            While r.MoveToNextAttribute()
                                If r.Name = "MetodoPago" Then
                                    cbMetodoPago.SelectedValue = r.Value
                                End If
                                If r.Name = "FormaPago" Then
                                    cbFormaPago.SelectedValue = r.Value
                                End If
                                If r.Name = "Descuento" Then
                                    ' Header amounts are copied as raw attribute text, while the
                                    ' tax totals further down are currency-formatted.
                                    txtDescuento.Text = r.Value
                                End If
                                If r.Name = "SubTotal" Then
                                    txtSubTotal.Text = r.Value
                                End If
                                If r.Name = "Total" Then
                                    txtTotal.Text = r.Value
                                End If
                                If r.Name = "Folio" Then
                                    txtFolio.Text = r.Value
                                End If
                                If r.Name = "Fecha" Then
                                    dtpFecha.Value = fnFecha(r.Value)
                                End If

                            End While
                        End If
                    End If
                    ' This is a fallback folio, used only while the box is still empty (the
                    ' Comprobante carried no Folio). The attribute name is upper-cased, so FOLIO
                    ' matches in any case. The check runs on every element, so a
                    ' CFDIRegistroFiscal element anywhere in the document qualifies.
                    If txtFolio.Text = "" Then
                        If r.Name = "registrofiscal:CFDIRegistroFiscal" Then
                            If r.HasAttributes Then
                                While r.MoveToNextAttribute()
                                    If r.Name.ToUpper = "FOLIO" Then
                                        txtFolio.Text = r.Value
                                    End If
                                End While
                            End If
                        End If
                    End If

            End Select
        End While
        Finally
        ' Closing in Finally releases the file even when reading throws, so XDocument.Load can
        ' reopen it. Any exception still propagates to the caller, and the rest of the method does
        ' not run.
        r.Close()
        End Try

        'AQUI COMIENZA LA PARTE DEL DETALLE
        Dim xml33 As XDocument
        Dim cpath As String
        Dim namespaceCFDI As XNamespace


        cpath = vRutaEnvio

        ' Only elements in this CFDI 3 namespace match the queries below. A document in another
        ' namespace leaves both tax totals at 0 and loads no lines.
        namespaceCFDI = "http://www.sat.gob.mx/cfd/3"

        ' The whole file is loaded into memory for the LINQ to XML queries; the streaming pass
        ' above contributes only the path.
        xml33 = XDocument.Load(cpath)

        Dim vMontoIVA As Double = 0
        Dim vMontoIEPS As Double = 0

        'saber el monto el iva y el ieps
        For Each XNode As XElement In xml33.Descendants(namespaceCFDI + "Comprobante").Elements(namespaceCFDI + "Impuestos").Elements(namespaceCFDI + "Traslados").Elements()
            Dim vImpuesto As String
            ' Only the invoice-level Traslados under Comprobante/Impuestos are summed here;
            ' per-concept taxes are read later. The string Importe is added to a Double by
            ' implicit conversion, so IVA transfers of 14.40 and 1.60 give 16.00. A Traslado
            ' missing Impuesto or Importe throws here, outside any Try.
            vImpuesto = XNode.Attribute("Impuesto").Value
            Dim vImporte As String
            vImporte = XNode.Attribute("Importe").Value
            If vImpuesto = "002" Then
                vMontoIVA = vMontoIVA + vImporte
            End If
            If vImpuesto = "003" Then
                vMontoIEPS = vMontoIEPS + vImporte
            End If
        Next

        ' Both totals use the "c" currency format of the current culture.
        txtTotalIEPS.Text = Format(vMontoIEPS, "c")
        txtTotalIVA.Text = Format(vMontoIVA, "c")

        ' LeerXML decides how concepts are matched to products: "1" by NoIdentificacion, "2" by
        ' description. Any other value loads only the header and the tax totals.
        If LeerXML = "1" Then
            Try
                ' vcont counts products the user agreed to add, for the summary message. hubonuevo
                ' marks whether the current line's product was just created, and it is stored in
                ' the grid row.
                Dim vcont As Integer = 0
                Dim hubonuevo As Boolean = False
                Dim vclaveProdServ As String = ""

                For Each XNode As XElement In xml33.Descendants(namespaceCFDI + "Comprobante").Elements(namespaceCFDI + "Conceptos").Elements()
                    Dim vCodigo As String
                    Dim vDescripcion As String
                    Dim vCantidad As String
                    Dim vUnidad As String
                    Dim vPrecio As String
                    Dim vImporte As String
                    Dim Descuento As String
                    'Aseguramos que inicie en cero
                    Dim vImporteporConceptoIvaTrasladado As Double = 0.0
                    Dim vImporteporConceptoIEPS As Double = 0.0
                    Dim vTasaIVA As Double = 0.0
                    Dim vTasaIEPS As Double = 0.0

                    vCodigo = ""
                    Try
                        ' A concept without NoIdentificacion cannot be matched in this mode. The
                        ' error is shown and the method returns at once: rows already added stay,
                        ' but the remaining concepts and the summary message are skipped.
                        vCodigo = XNode.Attribute("NoIdentificacion").Value
                    Catch ex As Exception
                        ShowErrorMessage("xml cargado no trae el campo identificador. No puede leerse el XML.", DatosEmpresa.Nombre)
                        Return prov
                    End Try

                    ' These attributes are read without a guard. A missing one throws, and the
                    ' outer Catch ends processing of the remaining lines with a message.
                    vDescripcion = XNode.Attribute("Descripcion").Value
                    vclaveProdServ = XNode.Attribute("ClaveProdServ").Value
                    vCantidad = XNode.Attribute("Cantidad").Value
                    vUnidad = XNode.Attribute("ClaveUnidad").Value
                    vPrecio = XNode.Attribute("ValorUnitario").Value

                    vImporte = XNode.Attribute("Importe").Value

                    ' Descuento is optional per concept. When it is absent the read throws, the
                    ' exception is swallowed, and "0" stays.
                    Descuento = "0"
                    Try
                        Descuento = XNode.Attribute("Descuento").Value
                    Catch ex As Exception

                    End Try

                    ' This is the unit cost after discount; the arithmetic converts the strings to
                    ' Double. Importe 100, Descuento 10 and Cantidad 3 give 30, which replaces
                    ' ValorUnitario in vPrecio for every later use. A Cantidad of 0 gives Infinity
                    ' or NaN instead of throwing, because the division is floating point.
                    Dim preciocondesc As Double = (vImporte - Descuento) / vCantidad
                    vPrecio = preciocondesc.ToString

                    'Sacar IVA, IEPS y PRECIO con IVA y IEPS
                    For Each XNode1 As XElement In XNode.Descendants(namespaceCFDI + "Impuestos").Elements(namespaceCFDI + "Traslados").Elements()
                        Dim vImpuesto As String
                        vImpuesto = XNode1.Attribute("Impuesto").Value '002=IVA  003=IEPS
                        Dim vTipoFactor As String
                        vTipoFactor = XNode1.Attribute("TipoFactor").Value
                        ' Transfers with TipoFactor Exento are skipped, so their amount and rate
                        ' stay 0. For the others, amount and rate are assigned rather than added,
                        ' so a second transfer of the same tax overwrites the first.
                        If vTipoFactor <> "Exento" Then
                            Dim vImporteporConcepto As String
                            vImporteporConcepto = XNode1.Attribute("Importe").Value
                            Dim vTasaCuota As String
                            vTasaCuota = XNode1.Attribute("TasaOCuota").Value
                            If vImpuesto = "002" Then
                                vImporteporConceptoIvaTrasladado = vImporteporConcepto
                                vTasaIVA = vTasaCuota
                            End If
                            If vImpuesto = "003" Then
                                vImporteporConceptoIEPS = vImporteporConcepto
                                vTasaIEPS = vTasaCuota
                            End If
                        End If
                    Next

                    Dim preciocondescConIVA As Double = 0.0
                    Dim aplicaiva As Integer = 0
                    ' IEPS per unit is computed from the discounted price, and IVA is then charged
                    ' on price plus IEPS. With price 30, IEPS rate 0.08, IVA rate 0.16 and a
                    ' positive IVA amount: IEPS is 2.4, the base is 32.4, and the price with taxes
                    ' is 32.4 + 5.184 = 37.584. A zero-rated IVA transfer has Importe 0, so
                    ' aplicaiva stays 0 and only IEPS is added.
                    Dim IEPS As Double = vPrecio * vTasaIEPS
                    If vImporteporConceptoIvaTrasladado > 0 Then
                        aplicaiva = 1
                    End If
                    preciocondescConIVA = IEPS + vPrecio + aplicaiva * (IEPS + vPrecio) * vTasaIVA


                    'fin del Sacar Iva

                    If fnBuscarProducto(vCodigo, cbAlmacen.SelectedValue) = False Then
                        ' Declining leaves the line out of the grid entirely. Accepting opens
                        ' frmBuscarFamilia modally with the description, the profit percent and
                        ' the discounted price, and then inserts the product.
                        If MessageBox.Show(vDescripcion + " No existe ¿Desea agregarlo?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            vcont = vcont + 1
                            hubonuevo = True
                            Dim frmBusc As New frmBuscarFamilia(vDescripcion, txtPorcientoUtilidad.Text, vPrecio)
                            frmBusc.StartPosition = FormStartPosition.CenterScreen
                            frmBusc.ShowDialog()
                            frmBusc.Dispose()
                            frmBusc = Nothing
                            GC.Collect()

                            ' Each insert opens its own connection. The Using blocks dispose
                            ' command and connection even when the Catch below swallows an error.
                            Dim cn2 As New SqlClient.SqlConnection(StringConection)

                            Using cn2
                                Using cmd2 As SqlClient.SqlCommand = cn2.CreateCommand
                                    With cmd2
                                        .Connection = cn2
                                        .CommandType = CommandType.Text
                                        Try

                                            ' Precio and PrecioCompra both get the discounted unit
                                            ' price, and PrecioConIVA gets the tax-inclusive price
                                            ' computed above. The unit id is resolved inside SQL
                                            ' by dbo.dameidUnidadMedida from the concept's
                                            ' ClaveUnidad.
                                            .CommandText = "INSERT INTO Productos  WITH (ROWLOCK) " & _
                                                           "(idEmpresa  ,Identificador  ,ClaveProdServ,Producto  ,Precio, PrecioConIVA,idTipoProducto,idTipoProductoDetalle,idUnidadMedida  ,IEPS ,PorcientoIEPS, AplicaIVA    ,idUsuario, PrecioCompra, idAlmacen)" & _
                                                           "VALUES   (@idEmpresa ,@Identificador  ,@ClaveProdServ, @Producto ,@Precio ,@PrecioConIVA,@idFamilia, @idSubFamilia,dbo.dameidUnidadMedida(@ClaveUnidad),@IEPS, @PorcientoIEPS  ,@AplicaIVA    ,@idUsuario, @PrecioCompra,@idAlmacen)"
                                            .Parameters.Clear()
                                            .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                                            .Parameters.AddWithValue("@Identificador", vCodigo)
                                            .Parameters.AddWithValue("@Producto", vDescripcion)
                                            .Parameters.AddWithValue("@Precio", vPrecio)
                                            .Parameters.AddWithValue("@PrecioConIVA", preciocondescConIVA)

                                            .Parameters.AddWithValue("@IEPS", IEPS)
                                            ' The rate is stored as a percent, so 0.08 becomes 8.
                                            .Parameters.AddWithValue("@PorcientoIEPS", vTasaIEPS * 100)
                                            .Parameters.AddWithValue("@ClaveUnidad", vUnidad)
                                            .Parameters.AddWithValue("@ClaveProdServ", vclaveProdServ)

                                            .Parameters.AddWithValue("@idFamilia", ld_idFamiliaNuevaCompra)
                                            .Parameters.AddWithValue("@idSubFamilia", ld_idSubFamiliaNuevaCompra)
                                            .Parameters.AddWithValue("@AplicaIVA", aplicaiva)
                                            .Parameters.AddWithValue("@idUsuario", idUsuario)
                                            .Parameters.AddWithValue("@PrecioCompra", vPrecio)
                                            .Parameters.AddWithValue("@idAlmacen", cbAlmacen.SelectedValue)
                                            cn2.Open()
                                            .ExecuteNonQuery()
                                            ' The same command and parameter collection are
                                            ' reused, so @ClaveUnidad is still bound. This marks
                                            ' the invoice's unit with Estatus 'A'. It runs only
                                            ' when the insert succeeded, since a failed insert
                                            ' jumps to the Catch.
                                            .CommandText = "Update UnidadMedida set Estatus ='A' where ClaveUnidadMedida = @ClaveUnidad;"
                                            .ExecuteNonQuery()
                                            cn2.Close()
                                        Catch ex As Exception
                                            ' An insert error is only displayed. The loop goes on,
                                            ' and the re-read below returns whatever the table
                                            ' holds.
                                            MessageBox.Show(ex.Message)
                                        Finally
                                            If cn2.State = ConnectionState.Open Then
                                                cn2.Close()
                                            End If
                                        End Try

                                    End With
                                End Using
                            End Using

                            ' arrDatosProducto is not declared in this method, so every iteration
                            ' overwrites the same array. The row is re-read by identifier and
                            ' warehouse so the grid gets database values.
                            arrDatosProducto = fnDatosProducto(vCodigo, cbAlmacen.SelectedValue)

                            If hubonuevo = False And arrDatosProducto(23) = "" Then
                                EjecutarQuerySinResultados("Update Productos set ClaveProdServ = '" & vclaveProdServ.Replace("'", "''") & "' Where idProducto= " & arrDatosProducto(0))
                            End If

                            ' Grid row columns in order: product data elements 0, 10, 3 and 2,
                            ' quantity, discounted unit price, IVA amount, discount, line total,
                            ' element 7, IEPS amount, three blanks, the new-product flag, the
                            ' profit percent and a blank. The line total is Importe minus
                            ' Descuento plus both tax amounts, so 100 − 10 + 14.40 + 0 gives
                            ' 104.40.
                            dgDetalle.Rows.Add(arrDatosProducto(0),
                                               arrDatosProducto(10),
                                               arrDatosProducto(3),
                                               arrDatosProducto(2),
                                               vCantidad,
                                               vPrecio,
                                               vImporteporConceptoIvaTrasladado,
                                               Descuento,
                                               ((vImporte - Descuento) + vImporteporConceptoIvaTrasladado + vImporteporConceptoIEPS) _
                                               , arrDatosProducto(7),
                                               vImporteporConceptoIEPS,
                                               "", "", "", hubonuevo, txtPorcientoUtilidad.Text, "")
                        Else
                            hubonuevo = False
                        End If
                    Else
                        hubonuevo = False
                        arrDatosProducto = fnDatosProducto(vCodigo, cbAlmacen.SelectedValue)

                        ' For an existing product whose element 23 is empty, the invoice's
                        ' ClaveProdServ is written into the product. Single quotes are doubled so
                        ' the value stays inside the SQL string literal.
                        If hubonuevo = False And arrDatosProducto(23) = "" Then
                            EjecutarQuerySinResultados("Update Productos set ClaveProdServ = '" & vclaveProdServ.Replace("'", "''") & "' Where idProducto= " & arrDatosProducto(0))
                        End If

                        Dim cambiodePrecio As Boolean = False

                        ' The stored price (element 4) is compared exactly against the discounted
                        ' invoice price. Any difference paints the unit-price cell red in the row
                        ' added next, so the user can review it.
                        If CDbl(arrDatosProducto(4)) <> CDbl(vPrecio) Then
                            cambiodePrecio = True
                        End If

                        dgDetalle.Rows.Add(arrDatosProducto(0),
                                               arrDatosProducto(10),
                                               arrDatosProducto(3),
                                               arrDatosProducto(2),
                                               vCantidad,
                                               vPrecio,
                                               vImporteporConceptoIvaTrasladado,
                                               Descuento,
                                               ((vImporte - Descuento) + vImporteporConceptoIvaTrasladado + vImporteporConceptoIEPS) _
                                               , arrDatosProducto(7),
                                               vImporteporConceptoIEPS,
                                               "", "", "", hubonuevo, txtPorcientoUtilidad.Text, "")

                        If cambiodePrecio Then
                            ' The row just added is the last one, so RowCount − 1 addresses it,
                            ' and cell 5 holds the unit price.
                            dgDetalle.Rows(dgDetalle.RowCount - 1).Cells(5).Style.BackColor = Color.Red
                        End If

                    End If
                Next

                ' This scan covers every grid row, including rows that were already there before
                ' this load.
                For Each row As DataGridViewRow In dgDetalle.Rows
                    If row.Cells("clesProductoNuevo").Value = "1" Then
                        row.DefaultCellStyle.BackColor = Color.RosyBrown
                    End If
                Next

                ' vcont was incremented when the user accepted, before the insert ran, so it
                ' counts confirmations.
                ClassDatos.datos.ShowMessage("Se agregaron " & vcont.ToString & " productos nuevos.", DatosEmpresa.Nombre)

            Catch ex As Exception
                ' Any unguarded attribute read or conversion failure in a concept lands here and
                ' ends the loop. Rows already added stay in the grid, and the summary message is
                ' not shown.
                ShowErrorMessage("No se pudieron cargar todas las partidas del XML: " & ex.Message, DatosEmpresa.Nombre)
            End Try

        ElseIf LeerXML = "2" Then
            ' Same flow as mode "1", with three differences. Products are found and re-read by
            ' description. A concept without NoIdentificacion is accepted. The insert omits
            ' Identificador and stores PorcientoUtilidad.
            Try
                Dim vcont As Integer = 0
                Dim hubonuevo As Boolean = False
                Dim vclaveProdServ As String = ""

                For Each XNode As XElement In xml33.Descendants(namespaceCFDI + "Comprobante").Elements(namespaceCFDI + "Conceptos").Elements()
                    Dim vDescripcion As String
                    Dim vCantidad As String
                    Dim vUnidad As String
                    Dim vPrecio As String
                    Dim vImporte As String
                    Dim Descuento As String
                    'Aseguramos que inicie en cero
                    Dim vImporteporConceptoIvaTrasladado As Double = 0.0
                    Dim vImporteporConceptoIEPS As Double = 0.0
                    Dim vTasaIVA As Double = 0
                    Dim vTasaIEPS As Double = 0

                    'Puede que el xml no haya sido tomado desde un xml.h, si no que se puso la opcion en pdf. Entonces el codigo quedara vacio por la falta de url
                    vDescripcion = XNode.Attribute("Descripcion").Value
                    vclaveProdServ = XNode.Attribute("ClaveProdServ").Value
                    vCantidad = XNode.Attribute("Cantidad").Value
                    vUnidad = XNode.Attribute("ClaveUnidad").Value
                    vPrecio = XNode.Attribute("ValorUnitario").Value

                    vImporte = XNode.Attribute("Importe").Value

                    Descuento = "0"
                    Try
                        Descuento = XNode.Attribute("Descuento").Value
                    Catch ex As Exception

                    End Try

                    Dim preciocondesc As Double = (vImporte - Descuento) / vCantidad
                    vPrecio = preciocondesc.ToString

                    'Sacar IVA, IEPS y PRECIO con IVA y IEPS
                    For Each XNode1 As XElement In XNode.Descendants(namespaceCFDI + "Impuestos").Elements(namespaceCFDI + "Traslados").Elements()
                        Dim vImpuesto As String
                        vImpuesto = XNode1.Attribute("Impuesto").Value '002=IVA  003=IEPS
                        Dim vTipoFactor As String
                        vTipoFactor = XNode1.Attribute("TipoFactor").Value
                        If vTipoFactor <> "Exento" Then
                            Dim vImporteporConcepto As String
                            vImporteporConcepto = XNode1.Attribute("Importe").Value
                            Dim vTasaCuota As String
                            vTasaCuota = XNode1.Attribute("TasaOCuota").Value
                            If vImpuesto = "002" Then
                                vImporteporConceptoIvaTrasladado = vImporteporConcepto
                                vTasaIVA = vTasaCuota
                            End If
                            If vImpuesto = "003" Then
                                vImporteporConceptoIEPS = vImporteporConcepto
                                vTasaIEPS = vTasaCuota
                            End If
                        End If
                    Next

                    Dim preciocondescConIVA As Double = 0.0
                    Dim aplicaiva As Integer = 0
                    Dim IEPS As Double = vPrecio * vTasaIEPS
                    If vImporteporConceptoIvaTrasladado > 0 Then
                        aplicaiva = 1
                    End If
                    preciocondescConIVA = IEPS + vPrecio + aplicaiva * (IEPS + vPrecio) * vTasaIVA


                    'fin del Sacar Iva

                    If fnBuscarProductoPorNombre(vDescripcion.Trim, cbAlmacen.SelectedValue) = False Then
                        ' Matching uses the trimmed description within the selected warehouse, so
                        ' concepts with the same description map to the same product.
                        If MessageBox.Show(vDescripcion + "No existe. ¿Desea agregarlo?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            vcont = vcont + 1
                            hubonuevo = True

                            Dim frmBusc As New frmBuscarFamilia(vDescripcion, txtPorcientoUtilidad.Text, vPrecio)
                            frmBusc.StartPosition = FormStartPosition.CenterScreen
                            frmBusc.ShowDialog()
                            frmBusc.Dispose()
                            frmBusc = Nothing
                            GC.Collect()

                            Dim cn2 As New SqlClient.SqlConnection(StringConection)

                            Using cn2
                                Using cmd2 As SqlClient.SqlCommand = cn2.CreateCommand
                                    With cmd2
                                        .Connection = cn2
                                        .CommandType = CommandType.Text
                                        Try

                                            .CommandText = "INSERT INTO Productos  WITH (ROWLOCK) " & _
                                                           "(idEmpresa   ,ClaveProdServ,Producto  ,Precio, PrecioConIVA,idTipoProducto,idTipoProductoDetalle,idUnidadMedida  ,IEPS ,PorcientoIEPS, AplicaIVA  ,idUsuario, PrecioCompra, PorcientoUtilidad, idAlmacen)" & _
                                                           "VALUES   (@idEmpresa  ,@ClaveProdServ, @Producto ,@Precio ,@PrecioConIVA,@idFamilia, @idSubFamilia,dbo.dameidUnidadMedida(@ClaveUnidad),@IEPS, @PorcientoIEPS  ,@AplicaIVA   ,@idUsuario, @PrecioCompra, @PorcientoUtilidad, @idAlmacen)"
                                            .Parameters.Clear()

                                            .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                                            .Parameters.AddWithValue("@Producto", vDescripcion)
                                            .Parameters.AddWithValue("@Precio", vPrecio)
                                            .Parameters.AddWithValue("@PrecioConIVA", preciocondescConIVA)

                                            .Parameters.AddWithValue("@IEPS", IEPS)
                                            .Parameters.AddWithValue("@PorcientoIEPS", vTasaIEPS * 100)
                                            .Parameters.AddWithValue("@ClaveUnidad", vUnidad)
                                            .Parameters.AddWithValue("@ClaveProdServ", vclaveProdServ)

                                            .Parameters.AddWithValue("@idFamilia", ld_idFamiliaNuevaCompra)
                                            .Parameters.AddWithValue("@idSubFamilia", ld_idSubFamiliaNuevaCompra)
                                            .Parameters.AddWithValue("@AplicaIVA", aplicaiva)
                                            .Parameters.AddWithValue("@idUsuario", idUsuario)
                                            .Parameters.AddWithValue("@PrecioCompra", vPrecio)
                                            ' In this mode the new product's profit percent comes
                                            ' from the detail profit box, while the grid row below
                                            ' still shows txtPorcientoUtilidad.
                                            .Parameters.AddWithValue("@PorcientoUtilidad", txtPorcentajeUtilidadDetalle.Text)
                                            .Parameters.AddWithValue("@idAlmacen", cbAlmacen.SelectedValue)
                                            cn2.Open()
                                            .ExecuteNonQuery()
                                            .CommandText = "Update UnidadMedida set Estatus ='A' where ClaveUnidadMedida = @ClaveUnidad;"
                                            .ExecuteNonQuery()
                                            cn2.Close()
                                        Catch ex As Exception
                                            MessageBox.Show(ex.Message)
                                        Finally
                                            If cn2.State = ConnectionState.Open Then
                                                cn2.Close()
                                            End If
                                        End Try

                                    End With
                                End Using
                            End Using

                            ' The new product is re-read by description so its grid row shows
                            ' database values.
                            arrDatosProducto = fnDatosProductoPorNombre(vDescripcion, cbAlmacen.SelectedValue)

                            If hubonuevo = False And arrDatosProducto(23) = "" Then
                                EjecutarQuerySinResultados("Update Productos set ClaveProdServ = '" & vclaveProdServ.Replace("'", "''") & "' Where idProducto= " & arrDatosProducto(0))
                            End If

                            dgDetalle.Rows.Add(arrDatosProducto(0),
                                               arrDatosProducto(10),
                                               arrDatosProducto(3),
                                               arrDatosProducto(2),
                                               vCantidad,
                                               vPrecio,
                                               vImporteporConceptoIvaTrasladado,
                                               Descuento,
                                               ((vImporte - Descuento) + vImporteporConceptoIvaTrasladado + vImporteporConceptoIEPS) _
                                               , arrDatosProducto(7),
                                               vImporteporConceptoIEPS,
                                               "", "", "", hubonuevo, txtPorcientoUtilidad.Text, "")
                        Else
                            hubonuevo = False
                        End If
                    Else
                        hubonuevo = False
                        arrDatosProducto = fnDatosProductoPorNombre(vDescripcion, cbAlmacen.SelectedValue)

                        If hubonuevo = False And arrDatosProducto(23) = "" Then
                            EjecutarQuerySinResultados("Update Productos set ClaveProdServ = '" & vclaveProdServ.Replace("'", "''") & "' Where idProducto= " & arrDatosProducto(0))
                        End If

                        Dim cambiodePrecio As Boolean = False

                        ' As in mode "1", the product found by name has its stored price compared
                        ' exactly with the discounted invoice price to decide the red unit-price
                        ' cell.
                        If CDbl(arrDatosProducto(4)) <> CDbl(vPrecio) Then
                            cambiodePrecio = True
                        End If

                        dgDetalle.Rows.Add(arrDatosProducto(0),
                                               arrDatosProducto(10),
                                               arrDatosProducto(3),
                                               arrDatosProducto(2),
                                               vCantidad,
                                               vPrecio,
                                               vImporteporConceptoIvaTrasladado,
                                               Descuento,
                                               ((vImporte - Descuento) + vImporteporConceptoIvaTrasladado + vImporteporConceptoIEPS) _
                                               , arrDatosProducto(7),
                                               vImporteporConceptoIEPS,
                                               "", "", "", hubonuevo, txtPorcientoUtilidad.Text, "")

                        If cambiodePrecio Then
                            dgDetalle.Rows(dgDetalle.RowCount - 1).Cells(5).Style.BackColor = Color.Red
                        End If

                    End If
                Next

                For Each row As DataGridViewRow In dgDetalle.Rows
                    If row.Cells("clesProductoNuevo").Value = "1" Then
                        row.DefaultCellStyle.BackColor = Color.RosyBrown
                    End If
                Next

                ClassDatos.datos.ShowMessage("Se agregaron " & vcont.ToString & " productos nuevos.", DatosEmpresa.Nombre)

            Catch ex As Exception
                ShowErrorMessage("No se pudieron cargar todas las partidas del XML: " & ex.Message, DatosEmpresa.Nombre)
            End Try
        End If

        ' Only RFC and Nombre are returned. With a LeerXML value other than "1" or "2", execution
        ' reaches this line right after the tax totals are shown.
        Return prov

    End Function

End Class
