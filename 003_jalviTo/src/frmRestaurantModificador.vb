' Shows a rounded popup with one image button per active product that has a
' RestaurantModificadores row, so the user can pick a modifier. Load first removes buttons
' generated earlier (keeping btnCerrar), then queries the products and lays the buttons out in a
' grid of 85-pixel squares on a 95-pixel pitch. The choice is returned through the shared
' vidProductoModificador: clicking a product stores its id and closes the form, while btnCerrar or
' closing with the window X leaves it at 0, so callers read it after the form closes.
Imports System.Data.SqlClient
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.IO


Partial Public Class frmRestaurantModificador

    Inherits ShapedForm
    Dim ld_idProducto As Integer

    Public Sub New(idProducto As Integer)
        MyBase.New()
        Shape = New RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        'Activar en Formularios para hacerlos redondeados

        ld_idProducto = idProducto
        Me.InitializeComponent()

    End Sub

    Private Sub LimpiaPanelProductos()


        ' Walks backward because removing a control shifts the indexes of those after it, so a
        ' forward loop would skip every other button.
        For x As Integer = panelProductos.Controls.Count - 1 To 0 Step -1

            Dim ctrl As Control = panelProductos.Controls.Item(x)

            If TypeOf ctrl Is Button Then

                ' btnCerrar is the designer's close button wired through Handles, so only the
                ' dynamically built buttons are removed.
                If ctrl.Name <> "btnCerrar" Then
                    panelProductos.Controls.Remove(ctrl)
                    ' Disposing the button raises its Disposed event, which also disposes the
                    ' tooltip attached during Load.
                    ctrl.Dispose()
                End If

            End If

        Next

    End Sub

    Private Sub frmRestaurantComplemento_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set to 0 before anything else so that closing with the window X reports no selection.
        vidProductoModificador = 0 'reset por si presiona X



        LimpiaPanelProductos()

        Dim lcont, fila As Integer
        Dim ls_sql As String
        Dim x As Integer = 10
        Dim y As Integer = 50
        ' Buttons per row is the panel width divided by the 95-pixel pitch, truncated; a 500-pixel
        ' panel gives 5.
        fila = CInt(Int(panelProductos.Width / 95))

        lcont = 0

        Using cnn As New SqlConnection(StringConection)
            cnn.Open()

            Using cmd As SqlCommand = cnn.CreateCommand

                Try

                    With cmd
                        .Connection = cnn
                        .CommandType = CommandType.Text

                        ' NOLOCK reads without waiting on locks, so rows from uncommitted
                        ' transactions can appear.
                        ls_sql = "select P.idProducto, P.Identificador,P.Producto,P.Imagen From productos P  with (NOLOCK)  " &
                                 "INNER JOIN RestaurantModificadores RC with (NOLOCK)  On P.idProducto=RC.idProducto  " &
                                 "where P.Estatus ='A' order by Producto  "


                        .CommandText = ls_sql
                        Dim dr As SqlDataReader = cmd.ExecuteReader()

                        While dr.Read

                            Dim tooltip1 As New ToolTip()
                            Dim Btn As New System.Windows.Forms.Button
                            ' The price line always shows zero formatted as currency.
                            Btn.Text = CStr(dr.Item("Producto").ToString & vbCr & Format(0, "c"))

                            Btn.Name = CStr(dr.Item("Producto"))
                            ' Agregar_Click reads the product id back from Tag.
                            Btn.Tag = (dr.Item("idProducto"))
                            Btn.ForeColor = Color.Black
                            Btn.Width = 85
                            Btn.Height = 85
                            Btn.Left = x
                            Btn.Top = y


                            ' Default picture, replaced only when the row carries image bytes.
                            Btn.BackgroundImage = My.Resources.Familia

                            If IsDBNull(dr("imagen")) = False Then

                                ' The MemoryStream stays open because a bitmap loaded from a
                                ' stream needs that stream for as long as the image lives.
                                Dim bytes() As Byte = CType(dr("imagen"), Byte())
                                Dim ms As New MemoryStream(bytes)
                                Btn.BackgroundImage = Bitmap.FromStream(ms)
                                Btn.BackgroundImageLayout = ImageLayout.Stretch
                                Btn.TextImageRelation = TextImageRelation.ImageAboveText

                            End If

                            Btn.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

                            Btn.FlatStyle = FlatStyle.Flat
                            ' Alpha 0 makes the border, hover and pressed colours transparent, so
                            ' only the image and text show.
                            Btn.FlatAppearance.BorderColor = Color.FromArgb(0, 255, 255, 255)
                            Btn.FlatAppearance.MouseDownBackColor = Color.FromArgb(0, 255, 255, 255)
                            Btn.FlatAppearance.MouseOverBackColor = Color.FromArgb(0, 255, 255, 255)
                            Btn.BackgroundImageLayout = ImageLayout.Stretch
                            Btn.FlatAppearance.BorderSize = 0

                            tooltip1.SetToolTip(Btn, Btn.Text)
                            AddHandler Btn.Disposed, AddressOf tooltip1.Dispose

                            x += 95
                            panelProductos.Controls.Add(Btn)

                            AddHandler Btn.Click, AddressOf Agregar_Click

                            lcont += 1

                            ' With fila = 5, after the fifth button x returns to 10 and y moves
                            ' from 50 to 145.
                            If lcont = fila Then
                                lcont = 0
                                x = 10
                                y += 95
                            End If
                            tooltip1 = Nothing

                        End While


                        dr.Close()
                    End With

                Catch ex As Exception

                    ' A failure partway through leaves the buttons added so far on the panel.
                    MessageBox.Show("No se pudieron cargar los modificadores: " & ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)

                Finally

                    If cnn.State = ConnectionState.Open Then cnn.Close()

                End Try

            End Using

        End Using

    End Sub

    Private Sub Agregar_Click(sender As Object, e As EventArgs)

        Dim btnCommand As System.Windows.Forms.Button
        btnCommand = CType(sender, System.Windows.Forms.Button)

        vidProductoModificador = CInt(btnCommand.Tag)

        Me.Close()

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click

        vidProductoModificador = 0
        Me.Close()

    End Sub

End Class
