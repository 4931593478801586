' Searches product size and colour records through a stored procedure, using filters taken from
' the form's text box and combo boxes, then shows the rows in a grid and totals their stock. The
' Load handler fills the combo boxes while the Cargando flag keeps the product-type handler from
' refilling the detail list. btnBuscar_Click opens a connection, and LoadDataSetParaSP closes it
' once the table is read. Printing first renders a barcode for each grid row that has a code and
' stores the image bytes on that row's record, then opens the print form with the current filters,
' so only rows from the last search get new images.
Imports System.Data.SqlClient
Imports System.IO
Imports ClassDatos

Public Class frmBuscaTallasColores

    Public Sub New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        InitializeComponent()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns only the first result table of the stored procedure, and the Finally closes the
    ''' connection whether or not the call succeeds. On failure it throws a new exception with the
    ''' original message and inner exception, so the caught exception itself is not kept as the
    ''' inner one.
    ''' </summary>
    Private Function LoadDataSetParaSP(ByVal strQry As String, ByVal arParms() As SqlParameter,
                                       ByVal Conn As SqlConnection) As DataTable
        Dim ds As DataSet
        Try
            ds = SqlHelper.ExecuteDataset(Conn, CommandType.StoredProcedure, strQry, arParms)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex.InnerException)
        Finally
            Conn.Close()
        End Try
        Return ds.Tables(0)
    End Function
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click
        Using conn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sbCondi As New Text.StringBuilder
                Dim arParms(6) As SqlParameter
                ' Each parameter takes its value straight from a control, and a combo's
                ' SelectedValue is passed as it stands.
                arParms(0) = New SqlParameter("@Producto", SqlDbType.VarChar, 500)
                arParms(0).Value = txtIdentificador.Text
                arParms(1) = New SqlParameter("@idTipoProducto", SqlDbType.Int)
                arParms(1).Value = cbTipoProducto.SelectedValue
                arParms(2) = New SqlParameter("@idTipoProductoDetalle", SqlDbType.Int)
                arParms(2).Value = cbTipoProductoDetalle.SelectedValue
                arParms(3) = New SqlParameter("@idTalla", SqlDbType.VarChar, 10)
                arParms(3).Value = cbTalla.SelectedValue
                arParms(4) = New SqlParameter("@idColor", SqlDbType.VarChar, 10)
                arParms(4).Value = cbColor.SelectedValue
                arParms(5) = New SqlParameter("@idAlmacen", SqlDbType.Int)
                arParms(5).Value = cbAlmacen.SelectedValue
                arParms(6) = New SqlParameter("@idEmpresa", SqlDbType.Int)
                arParms(6).Value = DatosEmpresa.idEmpresa
                dgTallasColores.DataSource = LoadDataSetParaSP("SPBuscarTallaColor", arParms, conn)
                ' PrecioConIva and idProductoTallaColor must be in the result, or the indexer
                ' throws and the Catch shows the error; CodigoBarras is hidden only when the
                ' procedure returns it.
                dgTallasColores.Columns("idProductoTallaColor").Visible = False
                If dgTallasColores.Columns.Contains("CodigoBarras") Then dgTallasColores.Columns("CodigoBarras").Visible = False
                dgTallasColores.Columns("PrecioConIva").DefaultCellStyle.Format = "c"
                dgTallasColores.Columns("PrecioConIva").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgTallasColores.ClearSelection()

                sbCondi = Nothing

                ' The total is recomputed after each new binding, so it always matches the rows
                ' just loaded.
                SumaExistencias()
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Adds the Existencia cell of every grid row. With no rows the text is 0.0000, and stocks 1000
    ''' and 234.5 give "1,234.5000".
    ''' </summary>
    Private Sub SumaExistencias()
        Dim TotalExist As Double = 0
        For i = 0 To dgTallasColores.RowCount - 1
            TotalExist += dgTallasColores.Rows(i).Cells("Existencia").Value
        Next
        txtSumaExistencias.Text = Format(CDec(TotalExist), "###,###,##0.0000")
    End Sub

    Private Sub frmBuscaTallasColores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling cbTipoProducto raises its SelectedIndexChanged, and the flag makes that handler
        ' skip its refill, so the detail list is filled once, on the next call, with the type
        ' finally selected.
        Cargando = True
        FillTipoProducto(cbTipoProducto)
        FillTipoProductoDetalle(cbTipoProductoDetalle, cbTipoProducto.SelectedValue.ToString)
        FillTallas(cbTalla)
        FillColores(cbColor)
        FillAlmacenes(cbAlmacen)
        Cargando = False
    End Sub
    Dim Cargando As Boolean

    ''' <summary>
    ''' After loading, each change of product type refills the detail list for that type.
    ''' </summary>
    Private Sub cbTipoProducto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoProducto.SelectedIndexChanged
        If Not Cargando Then
            FillTipoProductoDetalle(cbTipoProductoDetalle, cbTipoProducto.SelectedValue.ToString)
        End If
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        LimpiarTodo()
    End Sub
    ''' <summary>
    ''' cbTipoProductoDetalle is not reset here. It is refilled only if setting cbTipoProducto
    ''' raises SelectedIndexChanged.
    ''' </summary>
    Private Sub LimpiarTodo()
        txtIdentificador.Text = ""
        cbTipoProducto.SelectedValue = 0
        cbAlmacen.SelectedValue = 0
        cbTalla.SelectedValue = 0
        cbColor.SelectedValue = 0
        txtSumaExistencias.Text = "0.00000"
        dgTallasColores.DataSource = Nothing
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Me.Cursor = Cursors.WaitCursor
        ' For each row with a non-empty Codigo, the barcode control encodes it and its image
        ' replaces the picture box image. The previous image is disposed unless it is the same
        ' object. The image is then saved as JPEG bytes and written to that row's record through
        ' ActualizaLogo, each write on its own connection.
        For i As Integer = 0 To dgTallasColores.RowCount - 1
            Dim idProd As Integer = dgTallasColores.Rows(i).Cells("idProductoTallaColor").Value
            Dim CodigoProd As String = dgTallasColores.Rows(i).Cells("Codigo").Value
            If CodigoProd <> "" Then
                Barcode1.DataToEncode = CodigoProd
                Dim imagenAnterior As Image = PictureBox1.Image
                PictureBox1.Image = Barcode1.IndependentEMF
                If imagenAnterior IsNot Nothing AndAlso imagenAnterior IsNot PictureBox1.Image Then imagenAnterior.Dispose()
                Dim ms As New MemoryStream
                PictureBox1.Image.Save(ms, Imaging.ImageFormat.Jpeg)
                Dim byteImage As Byte() = ms.ToArray()
                ActualizaLogo(idProd, byteImage)
            End If
        Next
        Me.Cursor = Cursors.Default
        ' The print form is built from the current filter values, not from the grid rows.
        Dim pd As frmImprimirCodigoBarrasTallasColores = New frmImprimirCodigoBarrasTallasColores(txtIdentificador.Text, cbTipoProducto.SelectedValue, cbTipoProductoDetalle.SelectedValue, cbTalla.SelectedValue, cbColor.SelectedValue, cbAlmacen.SelectedValue)
        pd.StartPosition = FormStartPosition.CenterScreen
        pd.ShowDialog()
        pd.Dispose()
        pd = Nothing
        GC.Collect()
    End Sub
    ''' <summary>
    ''' Writes the bytes into CodigoBarras of the ProductosTallaColor row with the given id. The
    ''' Using blocks release the command and connection even if the update throws.
    ''' </summary>
    Private Sub ActualizaLogo(ByVal pidProd As Integer, ByVal Image As Byte())
        Using connectionObject As New SqlConnection(StringConection)
            Dim strQuery As String = "Update ProductosTallaColor set CodigoBarras = @Imagen Where idProductoTallaColor = @idProd"
            Using commandObject As New SqlCommand(strQuery, connectionObject)
                commandObject.Parameters.Add(New SqlParameter("@Imagen", SqlDbType.Image)).Value = Image
                commandObject.Parameters.Add(New SqlParameter("@idProd", SqlDbType.Int)).Value = pidProd
                connectionObject.Open()
                commandObject.ExecuteNonQuery()
                connectionObject.Close()
            End Using
        End Using
    End Sub
End Class
