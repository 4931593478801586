' Builds and drives a touch-screen way of picking products on the point-of-sale form, alongside an
' IVA toggle for the manual price and a loader for pending ticket lines. btnTouch_Click fills
' PanelFamilias with one button per family read from SQL Server. A family button either shows
' subfamily buttons and product buttons, or shows only the products without a subfamily. Each
' product button appends an id, quantity and name row to dgPanelProductos, and RadButton1 replays
' each queued row through txtCantidad, txtIdentificador and txtPrecio before clicking btnAgregar.
' The handlers share the dynamically created buttons, whose Tag carries the database id read back
' on click, and txtCantidadPanel, which holds the quantity for the next pick.
Imports System.Data.SqlClient

Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Permite hacer calculos para la entrada del precio con o sin IVA del producto
    ''' </summary>
    Private Sub chkIVA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkIVA.CheckedChanged
        'Si viene marcada la opcion de iva, entonces el precio lo multiplicamos por el iva
        'sino, solo lo ponemos sin iva
        If chkIVA.Checked Then
            ' The rate must be written into txtIVA before the next line, because that line reads
            ' it back. With a rate of 16 and a price of 100, the result is 100 * 1.16 = 116.00.
            txtIVA.Text = DatosEmpresaImpuestos.IVA
            txtPrecio.Enabled = False
            ' The "###,###,##0.00" pattern always keeps two decimals and groups thousands, so
            ' 1234.5 becomes "1,234.50".
            txtPrecio.Text = Format(txtPrecio.Text * (1 + txtIVA.Text / 100), "###,###,##0.00")
        Else

            txtPrecio.Enabled = True
            ' The division has to run before txtIVA is reset to "0". Otherwise it would divide by
            ' 1 and leave the price unchanged. With 116 and a rate of 16, the result is 116 / 1.16
            ' = 100.00.
            txtPrecio.Text = Format(txtPrecio.Text / (1 + txtIVA.Text / 100), "###,###,##0.00")
            txtIVA.Text = "0"
        End If

        ' Whatever either branch set, the final editable state of txtPrecio comes from
        ' DatosUsuario.PtoVentaPrecio.
        txtPrecio.Enabled = DatosUsuario.PtoVentaPrecio

    End Sub

    ''' <summary>
    ''' Despliega el menu touch con las familias disponibles.
    ''' </summary>
    Private Sub btnTouch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTouch.Click
        ' Old family buttons and any queued picks are cleared first, so reopening the panel never
        ' shows duplicated families or leftover rows.
        LimpiaPanelFamilias()
        dgPanelProductos.Rows.Clear()
        dgPanelProductos.RowCount = 0
        dgProductos.Visible = False
        PanelTouch.Visible = True
        btnSumarProducto.Visible = True
        btnRestarProducto.Visible = True
        txtCantidadPanel.Visible = True
        ' DesdeTouch records that the current entry started from the touch panel, for other code
        ' on the form that reads it.
        DesdeTouch = True
        ' Family buttons go in a single row: each is 80 pixels wide and the left edge steps by 90.
        ' The first three start at 10, 100 and 190.
        Dim Left = 10


        Using cnProdMaster As New SqlConnection(StringConection)
            cnProdMaster.Open()
            Using cmdProdMaster As SqlCommand = cnProdMaster.CreateCommand
                Try
                    With cmdProdMaster
                        .Connection = cnProdMaster
                        .CommandType = CommandType.Text
                        ' Only families that appear in at least one product row are listed, sorted
                        ' by their description.
                        .CommandText = "select idTipoProducto, idEmpresa,imagenTipoProducto, Descripcion FROM TipoProducto  with (NOLOCK) WHERE idTipoProducto in (SELECT idTipoProducto FROM Productos WHERE idEmpresa=idEmpresa) order by Descripcion"
                        Dim drProdMaster As SqlDataReader = .ExecuteReader

                        While drProdMaster.Read
                            Dim btnProd As New Button
                            btnProd.Text = drProdMaster("Descripcion")
                            btnProd.Name = drProdMaster("Descripcion")
                            ' The Tag keeps the family id, which botonFamilia_Click converts back
                            ' to an Integer.
                            btnProd.Tag = drProdMaster("idTipoProducto")
                            btnProd.ForeColor = Color.White
                            btnProd.BackColor = Color.Green
                            btnProd.Width = 80
                            btnProd.Height = 80
                            btnProd.Top = 20
                            btnProd.Left = Left
                            ' The image column may be null. Only when it has bytes are they
                            ' decoded into a background image, placed above the text.
                            If Not IsDBNull(drProdMaster("imagenTipoProducto")) Then
                                Dim bytes As Byte() = drProdMaster("imagenTipoProducto")
                                Dim ms As New System.IO.MemoryStream(bytes)
                                btnProd.BackgroundImage = System.Drawing.Image.FromStream(ms)
                                btnProd.BackgroundImageLayout = ImageLayout.Stretch
                                btnProd.TextImageRelation = TextImageRelation.ImageAboveText
                            End If
                            btnProd.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                            Left += 90
                            PanelFamilias.Controls.Add(btnProd) 'Agregamos el boton creado al panel
                            ' Every family button shares one click handler, which tells families
                            ' apart by the sender's Tag.
                            AddHandler btnProd.Click, AddressOf botonFamilia_Click
                        End While
                        drProdMaster.Close()
                    End With
                Catch ex As Exception
                    ' Any query or image-decoding error stops the loop and is only shown to the
                    ' user, so the buttons built so far stay in the panel.
                    MessageBox.Show(ex.Message)
                Finally
                    ' The Finally block closes the connection even when an exception was shown
                    ' above.
                    If cnProdMaster.State = ConnectionState.Open Then
                        cnProdMaster.Close()
                    End If
                End Try
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Permite limpiar el panel de productos touch.
    ''' </summary>
    Private Sub LimpiaPanelProductos()

        'Creamos un ciclo para leer los controles del panel
        For i = PanelProductos.Controls.Count - 1 To 0 Step -1
            ' The loop walks backwards because removing a control shifts the indexes of the ones
            ' after it. A forward loop would skip every other button.
            Dim ctrl As Control = PanelProductos.Controls(i) 'Obtenemos el control que vamos a eliminar
            ' Only buttons are removed and disposed, so labels or other controls placed on the
            ' panel at design time survive the cleanup.
            If TypeOf ctrl Is Button Then
                PanelProductos.Controls.Remove(ctrl)
                ctrl.Dispose()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Permite limpiar el panel de subfamilias.
    ''' </summary>
    Private Sub LimpiaPanelSubFamilias()

        'recorremos el panel de subfamilias y eliminamos todos los botones que contenga
        For i = panelSubFamilias.Controls.Count - 1 To 0 Step -1

            ' The removal runs from the last index down, for the same index-shifting reason as the
            ' product panel cleanup.
            Dim ctrl As Control = panelSubFamilias.Controls(i) 'Obtenemos el control que vamos a eliminar
            If TypeOf ctrl Is Button Then
                panelSubFamilias.Controls.Remove(ctrl)
                ctrl.Dispose()
            End If

        Next

    End Sub

    ''' <summary>
    ''' Removes every Button from PanelFamilias in reverse order and disposes it, leaving any other
    ''' control type in place. btnTouch_Click calls it before rebuilding the family row.
    ''' </summary>
    Private Sub LimpiaPanelFamilias()

        'Creamos un ciclo para leer los controles del panel
        For i = PanelFamilias.Controls.Count - 1 To 0 Step -1
            Dim ctrl As Control = PanelFamilias.Controls(i) 'Obtenemos el control que vamos a eliminar
            If TypeOf ctrl Is Button Then
                PanelFamilias.Controls.Remove(ctrl)
                ctrl.Dispose()
            End If
        Next

    End Sub
    ''' <summary>
    ''' Evento que carga los productos correspondientes a una familia, en caso de que tenga subfamiias, estas se
    ''' cargan primero, para que despues de seleccionar una, se carguen los productos que tenga esa subfamilia, en caso
    ''' de que existan productos que pertenezcan a la familia y no tengan subfamilia, se podra elegirlos en el mismo panel
    ''' de subfamilias.
    ''' </summary>
    Private Sub botonFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The sender is always one of the family buttons created in btnTouch_Click, so the cast
        ' and the Tag-to-id conversion depend on that origin.
        Dim btnFamilia As Button = CType(sender, Button) 'Obtenemos el boton que mandamos llamar

        Dim idTipoProducto As Integer = btnFamilia.Tag

        ' Both lower panels are emptied before anything is loaded, so switching families never
        ' mixes the buttons of two families.
        LimpiaPanelSubFamilias() 'Limpiamos el panel de subgrupos, por si ya tenia algunos datos
        LimpiaPanelProductos() 'Limpiamos el panel de productos, por si ya tenia algunos datos

        ' The panel stays hidden unless fnTieneSubFamilia reports subfamilies for this family id.
        panelSubFamilias.Visible = False

        'Desplegamos las subfamilias correspondientes a la familia seleccionada
        If fnTieneSubFamilia(btnFamilia.Tag) Then
            panelSubFamilias.Visible = True

            lblSubFamilia.Text = "SubGrupo de " & btnFamilia.Text

            ' Subfamily buttons start at 90 and step by 90 in one row, with no wrapping, so many
            ' subfamilies run past the panel's right edge.
            Dim Left = 90

            Using cnSubFamilia As New SqlConnection(StringConection)
                cnSubFamilia.Open()
                Using cmdSubFamilia As SqlCommand = cnSubFamilia.CreateCommand
                    Try
                        With cmdSubFamilia
                            .Connection = cnSubFamilia
                            .CommandType = CommandType.Text
                            ' Subfamilies are restricted to the selected family through
                            ' @idTipoProd and to those referenced by some product, sorted by name.
                            .CommandText = "select idTipoProductoDetalle,imagenTipoProductoDetalle, TipoProductoDetalle FROM TipoProductoDetalle  with (NOLOCK) WHERE idTipoProducto = @idTipoProd and idTipoProductoDetalle in (SELECT idTipoProductoDetalle FROM Productos WHERE idEmpresa=idEmpresa) order by TipoProductoDetalle"
                            .Parameters.AddWithValue("@idTipoProd", idTipoProducto)
                            Dim drSubFamilias As SqlDataReader = .ExecuteReader

                            While drSubFamilias.Read
                                Dim btnProd As New Button
                                btnProd.Text = drSubFamilias("TipoProductoDetalle")
                                btnProd.Name = drSubFamilias("TipoProductoDetalle")
                                ' The Tag holds the subfamily id, which
                                ' CargarProductoSubFamilia_Click uses to filter products.
                                btnProd.Tag = drSubFamilias("idTipoProductoDetalle")
                                btnProd.ForeColor = Color.White
                                btnProd.BackColor = Color.Green
                                btnProd.Width = 80
                                btnProd.Height = 80
                                btnProd.Left = Left
                                btnProd.Top = 20
                                If Not IsDBNull(drSubFamilias("imagenTipoProductoDetalle")) Then
                                    Dim bytes As Byte() = drSubFamilias("imagenTipoProductoDetalle")
                                    Dim ms As New System.IO.MemoryStream(bytes)
                                    btnProd.BackgroundImage = System.Drawing.Image.FromStream(ms)
                                    btnProd.BackgroundImageLayout = ImageLayout.Stretch
                                    btnProd.TextImageRelation = TextImageRelation.ImageAboveText
                                End If
                                btnProd.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                                Left += 90
                                panelSubFamilias.Controls.Add(btnProd) 'Agregamos el boton creado al panel
                                AddHandler btnProd.Click, AddressOf CargarProductoSubFamilia_Click
                            End While
                            drSubFamilias.Close()
                        End With
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    Finally
                        If cnSubFamilia.State = ConnectionState.Open Then
                            cnSubFamilia.Close()
                        End If
                    End Try
                End Using
            End Using


            lblProductos.Text = "Productos de " & btnFamilia.Text

            'Desplegamos los productos correspondientes a la familia seleccionada

            Dim LeftProd As Integer = 10
            ' In this branch the product grid starts at top 50 instead of 20, so the first row
            ' sits lower than in the branch without subfamilies.
            Dim TopProd As Integer = 50
            ' The number of products per row is the panel width divided by the 110-pixel step,
            ' truncated. A 560-pixel panel gives Int(5.09) = 5 buttons per row.
            Dim noProdXfila As Integer = Int(PanelProductos.Width / 110)
            Dim contProd As Integer = 0

            Using cnProductos As New SqlConnection(StringConection)
                cnProductos.Open()
                Using cmdProductos As SqlCommand = cnProductos.CreateCommand
                    Try
                        With cmdProductos
                            .Connection = cnProductos
                            .CommandType = CommandType.Text
                            ' This query lists every active product of the family, both those with
                            ' a subfamily and those without one.
                            .CommandText = "select idProducto, Identificador,Producto,PrecioConIva,Imagen from productos  with (NOLOCK) where idtipoproducto=@idTipoProd  and Estatus ='A' order by Producto"
                            .Parameters.AddWithValue("@idTipoProd", idTipoProducto)
                            Dim drProductos As SqlDataReader = .ExecuteReader

                            While drProductos.Read
                                Dim btnProd As New Button
                                ' The button text puts the product name and price on separate
                                ' lines. The price uses the current culture's currency format, so
                                ' 25.5 shows as that culture's currency with two decimals.
                                btnProd.Text = drProductos("Producto").ToString & Chr(13) & Format(CDbl(drProductos("PrecioConIva")), "c")
                                ' Name keeps the plain product name. Agregar_Click copies it into
                                ' the queued row, and RadButton1 later uses it as the identifier.
                                btnProd.Name = drProductos("Producto")
                                btnProd.Tag = drProductos("idProducto")
                                btnProd.ForeColor = Color.White
                                btnProd.BackColor = Color.Green
                                btnProd.Width = 100
                                btnProd.Height = 100
                                btnProd.Left = LeftProd
                                btnProd.Top = TopProd
                                If Not IsDBNull(drProductos("imagen")) Then
                                    Dim bytes As Byte() = drProductos("imagen")
                                    Dim ms As New System.IO.MemoryStream(bytes)
                                    btnProd.BackgroundImage = System.Drawing.Image.FromStream(ms)
                                    btnProd.BackgroundImageLayout = ImageLayout.Stretch
                                    btnProd.TextImageRelation = TextImageRelation.ImageAboveText
                                End If
                                btnProd.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                                LeftProd += 110
                                PanelProductos.Controls.Add(btnProd) 'Agregamos el boton creado al panel
                                AddHandler btnProd.Click, AddressOf Agregar_Click
                                contProd += 1
                                'SE CREA CICLO PARA VALIDAR CUANTOS ARTICULOS MANEJA POR FILA
                                If contProd = noProdXfila Then
                                    contProd = 0
                                    LeftProd = 10
                                    TopProd = TopProd + 110
                                End If
                            End While
                            drProductos.Close()
                        End With
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    Finally
                        If cnProductos.State = ConnectionState.Open Then
                            cnProductos.Close()
                        End If
                    End Try
                End Using
            End Using

        Else
            ' Families without subfamilies keep the subfamily panel hidden and go straight to
            ' their product grid.
            panelSubFamilias.Visible = False

            lblProductos.Text = "Productos de " & btnFamilia.Text

            Dim LeftProd As Integer = 10
            ' Without a subfamily row, the products start at top 20.
            Dim TopProd As Integer = 20
            Dim noProdXfila As Integer = Int(PanelProductos.Width / 110)
            Dim contProd As Integer = 0

            Using cnProductos As New SqlConnection(StringConection)
                cnProductos.Open()
                Using cmdProductos As SqlCommand = cnProductos.CreateCommand
                    Try
                        With cmdProductos
                            .Connection = cnProductos
                            .CommandType = CommandType.Text
                            ' Only active products with no subfamily are shown here. ISNULL turns
                            ' a null subfamily into 0, so both null and 0 count as having no
                            ' subfamily.
                            .CommandText = "select idProducto, Identificador,Producto,PrecioConIva,Imagen from productos  with (NOLOCK) where idtipoproducto=@idTipoProd and isnull(idtipoproductodetalle,0) =0 and Estatus ='A' order by Producto"
                            .Parameters.AddWithValue("@idTipoProd", idTipoProducto)
                            Dim drProductos As SqlDataReader = .ExecuteReader

                            While drProductos.Read
                                Dim btnProd As New Button
                                btnProd.Text = drProductos("Producto").ToString & Chr(13) & Format(CDbl(drProductos("PrecioConIva")), "c")
                                btnProd.Name = drProductos("Producto")
                                btnProd.Tag = drProductos("idProducto")
                                btnProd.ForeColor = Color.White
                                btnProd.BackColor = Color.Green
                                btnProd.Width = 100
                                btnProd.Height = 100
                                btnProd.Left = LeftProd
                                btnProd.Top = TopProd
                                If Not IsDBNull(drProductos("imagen")) Then
                                    Dim bytes As Byte() = drProductos("imagen")
                                    Dim ms As New System.IO.MemoryStream(bytes)
                                    btnProd.BackgroundImage = System.Drawing.Image.FromStream(ms)
                                    btnProd.BackgroundImageLayout = ImageLayout.Stretch
                                    btnProd.TextImageRelation = TextImageRelation.ImageAboveText
                                End If
                                btnProd.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                                LeftProd += 110
                                PanelProductos.Controls.Add(btnProd) 'Agregamos el boton creado al panel
                                AddHandler btnProd.Click, AddressOf Agregar_Click
                                contProd += 1
                                'SE CREA CICLO PARA VALIDAR CUANTOS ARTICULOS MANEJA POR FILA
                                If contProd = noProdXfila Then
                                    contProd = 0
                                    LeftProd = 10
                                    ' The wrap works as in the other branch: it happens after
                                    ' noProdXfila buttons, with a 110-pixel row step.
                                    TopProd += 110
                                End If
                            End While
                            drProductos.Close()
                        End With
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    Finally
                        If cnProductos.State = ConnectionState.Open Then
                            cnProductos.Close()
                        End If
                    End Try
                End Using
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Despliega los productos correspondientes a una subfamilia
    ''' </summary>
    Private Sub CargarProductoSubFamilia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The sender is a subfamily button from botonFamilia_Click, whose Tag holds the subfamily
        ' id.
        Dim btnSubFamilia As Button = CType(sender, Button) 'Obtenemos el boton que mandamos llamar
        Dim idTipoProductoDetalle As Integer = btnSubFamilia.Tag


        ' The caption switches to the subfamily name, replacing the family caption set earlier.
        lblProductos.Text = "Productos de " & btnSubFamilia.Text

        'Desplegamos los productos correspondientes a la subfamilia del producto padre

        LimpiaPanelProductos() 'Limpiamos el panel de productos, por si ya tenia algunos datos

        ' Products of a subfamily are laid out in one row, starting at 10 and stepping by 110,
        ' with no wrapping. This differs from the family grid.
        Dim Left As Integer = 10

        Using cnProductos As New SqlConnection(StringConection)
            cnProductos.Open()
            Using cmdProductos As SqlCommand = cnProductos.CreateCommand
                Try
                    With cmdProductos
                        .Connection = cnProductos
                        .CommandType = CommandType.Text
                        ' The ISNULL on the column means an id of 0 would also match products that
                        ' have no subfamily. Only active products are listed, sorted by name.
                        .CommandText = "select idProducto, Identificador,Producto,PrecioConIva,Imagen from productos  with (NOLOCK) where isnull(idtipoproductodetalle,0) =@idTipoProdDet and Estatus ='A' order by Producto"
                        .Parameters.AddWithValue("@idTipoProdDet", idTipoProductoDetalle)
                        Dim drProductos As SqlDataReader = .ExecuteReader

                        While drProductos.Read
                            Dim btnProd As New Button
                            btnProd.Text = drProductos("Producto").ToString & Chr(13) & Format(CDbl(drProductos("PrecioConIva")), "c")
                            btnProd.Name = drProductos("Producto")
                            btnProd.Tag = drProductos("idProducto")
                            btnProd.ForeColor = Color.White
                            btnProd.BackColor = Color.Green
                            btnProd.Width = 100
                            btnProd.Height = 100
                            btnProd.Left = Left
                            btnProd.Top = 20
                            If Not IsDBNull(drProductos("imagen")) Then
                                Dim bytes As Byte() = drProductos("imagen")
                                Dim ms As New System.IO.MemoryStream(bytes)
                                btnProd.BackgroundImage = System.Drawing.Image.FromStream(ms)
                                btnProd.BackgroundImageLayout = ImageLayout.Stretch
                                btnProd.TextImageRelation = TextImageRelation.ImageAboveText
                            End If
                            btnProd.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                            Left += 110
                            PanelProductos.Controls.Add(btnProd) 'Agregamos el boton creado al panel
                            AddHandler btnProd.Click, AddressOf Agregar_Click
                        End While
                        drProductos.Close()
                    End With
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                Finally
                    If cnProductos.State = ConnectionState.Open Then
                        cnProductos.Close()
                    End If
                End Try
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Queues one pick without touching the sale itself: the sale lines are created only when
    ''' RadButton1 replays the queue. Clicking the same product twice queues two separate rows.
    ''' </summary>
    Private Sub Agregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The regular search grid is hidden so it does not cover the touch panel while products
        ' are being picked.
        dgProductos.Visible = False

        Dim btnProd As Button = CType(sender, Button) 'Obtenemos el boton que mandamos llamar
        Dim idProducto As Integer = btnProd.Tag

        ' The row order is id, quantity text, product name. RadButton1 reads these cells back by
        ' the names clPanelidProducto, clPanelCantidad and clPanelProducto.
        dgPanelProductos.Rows.Add(idProducto, txtCantidadPanel.Text, btnProd.Name)


        ' The quantity is reset to 1 after each pick, so an amount typed or stepped up applies
        ' only to the next product clicked.
        txtCantidadPanel.Text = "1"

    End Sub

    ''' <summary>
    ''' Commits the queued touch picks. Each row is pushed through the normal manual-entry fields,
    ''' and btnAgregar then adds it as if it had been typed.
    ''' </summary>
    Private Sub RadButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton1.Click
        ' The rows are processed in queue order. The fields are overwritten for each row, so they
        ' end up holding the values of the last row.
        For contPan = 0 To dgPanelProductos.RowCount - 1 Step 1

            txtCantidad.Text = dgPanelProductos.Rows(contPan).Cells("clPanelCantidad").Value
            txtIdentificador.Text = dgPanelProductos.Rows(contPan).Cells("clPanelProducto").Value
            ' fnDatosProducto returns the array of product data that the following lines index
            ' into. It is stored in the form-level arrDatosProducto, so btnAgregar sees the same
            ' data.
            arrDatosProducto = fnDatosProducto(dgPanelProductos.Rows(contPan).Cells("clPanelidProducto").Value) 'obtenemos todos los datos del producto


            ' The price is resolved through fnDamePrecioPromocion from element 0 of the product
            ' data and the row's quantity, so a quantity-based promotion can change it.
            txtPrecio.Text = fnDamePrecioPromocion(arrDatosProducto(0), (txtCantidad.Text))


            ' When element 46 of the product data is positive, the presentation grid is loaded and
            ' its first row is selected before btnAgregar runs. This assumes
            ' BuscarProductoPresentacion returns at least one row, since Rows(0) is accessed
            ' directly.
            If arrDatosProducto(46) > 0 Then

                dgProductos.Visible = False
                dgProductoPresentacion.Visible = True
                BuscarProductoPresentacion()
                dgProductoPresentacion.Focus()
                dgProductoPresentacion.Rows(0).Selected = True

            End If


            ' PerformClick runs btnAgregar's handler synchronously, so all the fields above must
            ' already be set when it fires.
            btnAgregar.PerformClick()

        Next



        ' The touch controls are hidden afterwards. The queued rows stay in dgPanelProductos until
        ' btnTouch_Click clears them on the next open.
        PanelTouch.Visible = False
        btnSumarProducto.Visible = False
        btnRestarProducto.Visible = False
        txtCantidadPanel.Visible = False

    End Sub

    ''' <summary>
    ''' Evento que trae la informacion de los articulos del ticket a la tabla detalle de la factura
    ''' </summary>
    ''' <param name="idTicketPendiente">Folio que se tiene que consultar</param>
    Public Sub BuscarDetallesTicketPendiente(ByVal idTicketPendiente As Integer)
        ' Setting RowCount to 0 drops the current detail rows, so loading a ticket replaces the
        ' grid's content rather than appending to it.
        dgDetalle.RowCount = 0
        Using cn As New SqlConnection(StringConection)
            Try
                Using comm As New SqlCommand
                    With comm
                        .CommandType = CommandType.Text
                        ' The ISNULL wrappers give nullable columns a default of '', '0' or 1, so
                        ' the reads into String variables below never receive DBNull for those
                        ' columns.
                        .CommandText = "SELECT idTicketPendienteDetalle,idTicketPendiente,idProducto,Identificador,Modelo,Producto,Cantidad,Precio,PrecioFinal,PorcDescuento,Descuento,IEPS,SubTotalSinDescuento,SubTotal,IVA,Total,UMedida,isnull(Tara,0) as Tara " &
                                       ",isnull(idProductoSeries,'') as idProductoSeries " &
                                       ",isnull(idProductoLotes,'') as idProductoLotes " &
                                       ",isnull(PorcientoIEPS,'0') as PorcientoIEPS " &
                                       ",isnull(PorcientoIVA,'0') as PorcientoIVA " &
                                       ",isnull(Exento,'0') as Exento " &
                                       ",isnull(idProductoTallas,'') as idProductoTallas " &
                                       ",isnull(esPaquete,'0') as esPaquete " &
                                       ",isnull(Placas,'') as Placas " &
                                       ",isnull(FolioHolograma,'0') as FolioHolograma " &
                                       ",isnull(FactorExistencia,1) as FactorExistencia " &
                                       "FROM TicketPendienteDetalle   with (NOLOCK) " &
                                       "Where idTicketPendiente = @idTicket "
                        .Parameters.AddWithValue("@idTicket", idTicketPendiente)

                        .Connection = cn
                        ' The connection is opened only after the command is bound to it, and the
                        ' Finally block closes it again.
                        .Connection.Open()

                        Using dr As SqlDataReader = .ExecuteReader
                            While dr.Read

                                Dim idProducto As String = dr("idProducto")
                                Dim Identificador As String = dr("Identificador")
                                Dim Modelo As String = dr("Modelo")
                                Dim Producto As String = dr("Producto")
                                Dim Cantidad As String = dr("Cantidad")
                                Dim Precio As String = dr("Precio")
                                Dim PrecioFinal As String = dr("PrecioFinal")
                                Dim porcDescuento As String = dr("PorcDescuento")
                                Dim Descuento As String = dr("Descuento")
                                Dim IEPS As String = dr("IEPS")
                                Dim SubTotalSinDescuento As String = dr("SubTotalSinDescuento")
                                Dim Subtotal As String = dr("SubTotal")
                                Dim IVA As String = dr("IVA")
                                Dim Total As String = dr("Total")
                                Dim UMedida As String = dr("UMedida")
                                Dim Tara As String = dr("Tara")
                                Dim idProductoSeries As String = dr("idProductoSeries")
                                Dim idProductoLotes As String = dr("idProductoLotes")
                                Dim idProductoTallas As String = dr("idProductoTallas")
                                Dim Exento As String = dr("Exento")
                                Dim esPaquete As String = dr("esPaquete")
                                Dim Placas As String = dr("Placas")
                                Dim FolioHolograma As String = dr("FolioHolograma")

                                ' Values that are not stored on a pending ticket line are filled
                                ' with fixed defaults, such as "0" for the commission and the tax
                                ' amounts and "" for the serial and observations.
                                Dim CuentaPredial As String = "0"
                                Dim Retenido As String = "0"
                                Dim isrLocal As String = "0"
                                Dim Comision As String = "0"
                                Dim idProductoSerial As String = ""
                                Dim Observaciones As String = ""
                                Dim PorcientoIEPS As String = dr("PorcientoIEPS")
                                Dim PorcientoIVA As String = dr("PorcientoIVA")
                                Dim FactorExistencia As String = dr("FactorExistencia")

                                ' Values are passed by position, so their order must match the
                                ' column order of dgDetalle exactly. Adding or moving a column
                                ' there requires changing this list. vTienePresentacion is a
                                ' form-level value and is written unchanged into every row.
                                dgDetalle.Rows.Add(dr("idProducto"), dr("Identificador"), dr("Modelo"), dr("Producto"), Cantidad, Precio, PrecioFinal, porcDescuento, Descuento, IEPS, SubTotalSinDescuento, Subtotal, IVA, Total, UMedida,
                                                   Comision, CuentaPredial, Retenido, isrLocal, idProductoSerial, "", "", "", "", "", "", "", Observaciones, "0", "0", idProductoSeries, idProductoLotes, PorcientoIEPS, Tara, PorcientoIVA, Exento, idProductoTallas, esPaquete, FactorExistencia, Placas, FolioHolograma, vTienePresentacion, "", "")
                                dgDetalle.PerformLayout()

                            End While
                            dr.Close()
                        End Using
                    End With

                End Using
            Catch ex As Exception
                ' A failure in the query or in a conversion is shown as a message, and the rows
                ' added so far are kept in the grid.
                MessageBox.Show(ex.Message)
            Finally

                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Each keystroke is passed to NumConFracTextBox, which decides whether the key is allowed in
    ''' the quantity box.
    ''' </summary>
    Private Sub txtCantidadPanel_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCantidadPanel.KeyPress
        NumConFracTextBox(sender, e)
    End Sub

    Private Sub btnSumarProducto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSumarProducto.Click
        ' The text is converted to a number by late binding, so "2" becomes 3 and "1.5" becomes
        ' 2.5. Empty or non-numeric text makes the conversion throw.
        txtCantidadPanel.Text = txtCantidadPanel.Text + 1

    End Sub
End Class
