' Shows a picker of active products that have an entry in RestaurantComplementos, one image button
' per product, and leaves the chosen idProducto in vidProductoComplemento when it closes. The
' constructor sets the rounded gray frame before InitializeComponent runs. Load resets the
' selection to 0, removes buttons from an earlier load, then reads the query and lays the buttons
' out in a grid sized to the panel width. A product button stores its Tag and closes the form,
' while btnCerrar stores 0, so 0 means nothing was chosen.
Imports System.Data.SqlClient
Imports System.IO
Imports Telerik.WinControls
Imports Telerik.WinControls.UI

Public Class frmRestaurantComplemento
    Dim ld_idProducto As Integer
    Sub New(ByVal idProducto As Integer)

        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        ld_idProducto = idProducto

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Walks the controls from the last index down, so removing one does not shift the indexes
    ''' still to visit; only Buttons other than btnCerrar are removed and disposed.
    ''' </summary>
    Private Sub LimpiaPanelProductos()
        For li = panelProductos.Controls.Count - 1 To 0 Step -1
            Dim o As Control = panelProductos.Controls(li)
            If TypeOf o Is Button Then
                If o.Name <> "btnCerrar" Then
                    panelProductos.Controls.Remove(o)
                    o.Dispose()
                End If
            End If
        Next
    End Sub
    Private Sub frmRestaurantComplemento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vidProductoComplemento = 0
        LimpiaPanelProductos()
        ' The grid starts at x=10, y=50, and every cell is 95 pixels: an 85-pixel button plus a
        ' 10-pixel gap.
        Dim li_x As Integer = 10
        Dim li_y As Integer = 50
        ' Int truncates, so a 400-pixel panel gives 400/95 = 4.2 and 4 columns; below 95 pixels
        ' this is 0, li_filas never equals it again, and every button stays on one row.
        Dim li_columnas As Integer = Int(panelProductos.Width / 95)
        Dim li_filas As Integer = 0

        Dim cnn As New SqlConnection(StringConection)
        Try
            cnn.Open()
            Using cmd As SqlCommand = cnn.CreateCommand
                Try

                    With cmd
                        .Connection = cnn
                        .CommandType = CommandType.Text
                        ' The inner join drops products with no RestaurantComplementos row and
                        ' repeats a product once per matching row; only Estatus 'A' is kept,
                        ' ordered by name.
                        .CommandText = "select P.idProducto, P.Identificador,P.Producto,P.PrecioConIva,P.Imagen From productos P  with (NOLOCK) " & _
                                        " INNER JOIN RestaurantComplementos RC with (NOLOCK)  On P.idProducto=RC.idProducto " & _
                                        " where P.Estatus ='A' order by Producto  "
                        Dim dr As SqlDataReader = .ExecuteReader
                        Do While dr.Read
                            Dim toolTip1 As New ToolTip()
                            Dim NewButton As New Button
                            ' The caption is the name, a carriage return, then PrecioConIva
                            ' formatted as currency in the current culture.
                            NewButton.Text = dr("Producto").ToString & ControlChars.Cr & Format(CDbl(dr("PrecioConIva")), "c")
                            NewButton.Name = CStr(dr("Producto"))
                            NewButton.Tag = dr("idProducto")
                            NewButton.ForeColor = Color.Black
                            NewButton.Width = 85
                            NewButton.Height = 85
                            NewButton.Left = li_x
                            NewButton.Top = li_y
                            ' Familia is the fallback picture, replaced below only when the imagen
                            ' column holds bytes.
                            NewButton.BackgroundImage = My.Resources.Familia
                            If Not IsDBNull(dr("imagen")) Then
                                Dim b As Byte() = DirectCast(dr("imagen"), Byte())
                                Dim ms As New MemoryStream(b)
                                NewButton.BackgroundImage = Image.FromStream(ms)
                                NewButton.BackgroundImageLayout = ImageLayout.Stretch
                                NewButton.TextImageRelation = TextImageRelation.ImageAboveText
                            End If
                            NewButton.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                            NewButton.FlatStyle = Windows.Forms.FlatStyle.Flat
                            ' Alpha 0 makes the border and the hover and pressed backgrounds fully
                            ' transparent.
                            NewButton.FlatAppearance.BorderColor = Color.FromArgb(0, 255, 255, 255)
                            NewButton.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 255, 255, 255)
                            NewButton.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 255, 255, 255)
                            NewButton.BackgroundImageLayout = ImageLayout.Stretch
                            NewButton.FlatAppearance.BorderSize = 0
                            toolTip1.SetToolTip(NewButton, NewButton.Text)
                            ' Ties the tooltip's lifetime to the button, so LimpiaPanelProductos
                            ' also frees it.
                            AddHandler NewButton.Disposed, AddressOf toolTip1.Dispose
                            li_x += 95
                            panelProductos.Controls.Add(NewButton)
                            AddHandler NewButton.Click, AddressOf Agregar_Click
                            li_filas += 1
                            ' With 4 columns, buttons land at x 10, 105, 200 and 295; the fourth
                            ' resets x to 10 and moves y from 50 to 145.
                            If li_filas = li_columnas Then
                                li_filas = 0
                                li_x = 10
                                li_y += 95
                            End If
                            toolTip1 = Nothing
                        Loop
                        dr.Close()
                    End With
                Catch ex As Exception
                    ' The error is shown with the form title, and any buttons added before the
                    ' failure stay on the panel.
                    MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    If cnn.State = ConnectionState.Open Then cnn.Close()
                End Try
            End Using
        Finally
            If Not cnn Is Nothing Then cnn.Dispose()

        End Try


    End Sub
    Private Sub Agregar_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim b As Button = CType(sender, Button)
        ' Tag holds the idProducto value as read from the reader.
        vidProductoComplemento = b.Tag
        Me.Close()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        vidProductoComplemento = 0
        Close()
    End Sub

End Class
