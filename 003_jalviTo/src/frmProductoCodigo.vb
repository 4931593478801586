' Lets the user view, add, change and delete the barcodes linked to one product, whose id comes in
' through the constructor. Search fills the grid with that product's ProductoCodigo rows.
' Selecting a row copies it into the text boxes and switches strOptType to "U". Save inserts when
' strOptType is empty and updates when it is "U", then clears the form and reloads the grid.
' hsFields maps each edit box to its column and is passed to every datos call, so it must be
' filled in Load before any save, select or delete.
Imports Telerik.WinControls.UI
Imports ClassDatos
Public Class frmProductoCodigo
    ''' <summary>
    ''' vidProducto is set only in the constructor and filters every query. Buscando is true only
    ''' while a search runs.
    ''' </summary>
    Dim Buscando As Boolean = False, vidProducto As Integer
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty

    ''' <summary>
    ''' The key is a control name on this form. The value is a three-element array whose first entry
    ''' is the column name, and the other two are passed unchanged to the datos helpers.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    ''' <summary>
    ''' Shape and border are set before InitializeComponent, and the product id is stored for Load
    ''' and Search.
    ''' </summary>
    Sub New(ByVal idProducto As Integer)

        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2

        vidProducto = idProducto
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Filters keys through NumConFracTextBox first, then treats Enter (character 13) as a click on
    ''' Save.
    ''' </summary>
    Private Sub txtCantidad_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        NumConFracTextBox(CType(sender, TextBox), e)
        If e.KeyChar = Convert.ToChar(13) Then btnGuardar.PerformClick()
    End Sub

    ''' <summary>
    ''' Copies the product id and the product name shown on frmProductos, registers the field map,
    ''' then runs Search so the grid is filled when the form opens.
    ''' </summary>
    Private Sub frmAjusteExistencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        txtidProducto.Text = vidProducto
        lblProductoOriginal.Text = frmProductos.txtProducto.Text

        strTableName = "ProductoCodigo"
        ' New String(2) makes three elements, indices 0 to 2.
        hsFields.Add("txtidProductoCodigo", New String(2) {"idProductoCodigo", "KA", "V"})
        hsFields.Add("txtidProducto", New String(2) {"idProducto", "M", "V"})
        hsFields.Add("txtCodigoDeBarras", New String(2) {"CodigoDeBarras", "M", "V"})


        'CARGAR GRID
        btnBuscar.PerformClick()

    End Sub

    ''' <summary>
    ''' Puts the form back into insert mode, then writes the product id and name back and empties
    ''' the barcode box.
    ''' </summary>
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(dgProductoCodigo, hsFields, Me)
        strOptType = String.Empty
        txtidProducto.Text = vidProducto
        lblProductoOriginal.Text = frmProductos.txtProducto.Text
        LimpiaTodo()
    End Sub

    Private Sub LimpiaTodo()
        txtCodigoDeBarras.Text = ""
        txtCodigoDeBarras.Focus()
    End Sub

    ''' <summary>
    ''' An empty strOptType inserts and "U" updates, each only if ValidateInfo returns True. Any
    ''' exception skips the clear and reload steps and only shows the message.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Try

            Using cn As New SqlClient.SqlConnection(StringConection)


                If String.IsNullOrEmpty(strOptType) Then
                    'INSERTAR EN LA BASE
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' Replaces any id left in the key box from a previously selected row
                        ' before the insert.
                        txtidProductoCodigo.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cn)
                    End If
                ElseIf strOptType = "U" Then
                    'MODIFICAR
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgProductoCodigo, hsFields, strTableName, Me, cn, DatosEmpresa.Nombre)
                    End If
                    ' Cleared even when validation fails, so the next save inserts unless a row is
                    ' selected again.
                    strOptType = String.Empty
                End If
            End Using


            ' Clear and reload run after the Using block, so the saved row appears in the grid.
            btnLimpiar.PerformClick()
            btnBuscar.PerformClick()
            LimpiaTodo()


        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try


    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Does nothing on an empty grid. Otherwise it loads the clicked row into the controls and
    ''' switches to update mode.
    ''' </summary>
    Private Sub dgAjuste_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgProductoCodigo.CellClick

        Try
            If dgProductoCodigo.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try

    End Sub

    ''' <summary>
    ''' Only the navigation keys and Enter copy the current row into the controls, matching the
    ''' cell-click behaviour.
    ''' </summary>
    Private Sub dgAjuste_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgProductoCodigo.KeyUp

        Try
            If CType(sender, DataGridView).RowCount > 0 Then


                ' The row index comes from the current cell, and is -1 when no cell is current.
                Dim index As Integer = If(dgProductoCodigo.CurrentCell IsNot Nothing, dgProductoCodigo.CurrentCell.RowIndex, -1)

                Select Case e.KeyValue
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        strOptType = "U"
                End Select

            End If

        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try

    End Sub


    ''' <summary>
    ''' The query reads only this product's codes. The integer id is appended as digits. Nulls
    ''' become 0 or '' so the grid cells never hold DBNull.
    ''' </summary>
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Dim sSQL As Text.StringBuilder
        Buscando = True

        Using cn As New SqlClient.SqlConnection(StringConection)
            Try

                btnBuscar.Cursor = Cursors.WaitCursor

                sSQL = New Text.StringBuilder
                sSQL.Append("SELECT idProductoCodigo,idProducto,isnull(idPrecio,0) as idPrecio,")
                sSQL.Append("CodigoDeBarras, isnull(NombrePrecio,'') as NombrePrecio, isnull(CantidadIncluida,0) as CantidadIncluida ")
                sSQL.Append("FROM ProductoCodigo ")
                sSQL.Append("WHERE idProducto =  ")
                sSQL.Append(vidProducto)
                sSQL.Append(" ORDER BY idProductoCodigo")
                dgProductoCodigo.DataSource = datos.LoadDataSet(sSQL.ToString, cn)

                ' Of these columns only CodigoDeBarras stays visible. The captions and format
                ' below apply only if the other columns are shown.
                dgProductoCodigo.Columns("idProductoCodigo").Visible = False
                dgProductoCodigo.Columns("idProducto").Visible = False
                dgProductoCodigo.Columns("idPrecio").Visible = False
                dgProductoCodigo.Columns("CantidadIncluida").Visible = False
                dgProductoCodigo.Columns("NombrePrecio").Visible = False
                dgProductoCodigo.Columns("CodigoDeBarras").Width = 200
                dgProductoCodigo.Columns("NombrePrecio").HeaderText = "Precio"
                dgProductoCodigo.Columns("CantidadIncluida").HeaderText = "Cantidad"
                dgProductoCodigo.Columns("CantidadIncluida").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                ' For example, 1234.5 would display as 1,234.5000.
                dgProductoCodigo.Columns("CantidadIncluida").DefaultCellStyle.Format = "###,###,##0.0000"


                ' Leaves no row highlighted after loading, so a row must be clicked before the
                ' form switches to update mode.
                dgProductoCodigo.ClearSelection()

                sSQL = Nothing

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs in Finally so the flag and cursor are reset even when the query fails.
                Buscando = False
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' The delete result is checked for 1. Clear then resets the mode anyway, and Search reloads
    ''' the grid without the deleted row.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Dim iResult As Integer
        Using cn As New SqlClient.SqlConnection(StringConection)

            iResult = DeleteItemLocal(dgProductoCodigo, Me.hsFields, strTableName, cn, DatosEmpresa.Nombre)
            If iResult = 1 And dgProductoCodigo.RowCount = 0 Then strOptType = String.Empty
        End Using
        btnLimpiar.PerformClick()
        btnBuscar.PerformClick()
    End Sub

    ''' <summary>
    ''' Enter in this box triggers Save.
    ''' </summary>
    Private Sub txtSerie_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Convert.ToChar(13) Then btnGuardar.PerformClick()
    End Sub

End Class
