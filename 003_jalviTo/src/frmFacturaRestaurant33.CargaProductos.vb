' Adds behavior to the restaurant invoice form. The detail grid gets per-line observations and an
' identifier column that can be edited, and pressing Enter in the client code box looks up the
' client. The form can also cancel the invoice in the database and delete its PDF, and open the
' related-CFDI and complement dialogs. Ctrl+X loads sale folios from the first sheet of an Excel
' workbook as invoice lines. That load reads product data once, skips folios already on an active
' invoice through fnFolioFacturado, and splits each total into net and VAT. It then adds a grid
' row and recalculates the totals after each row.
Imports ClassDatos
Imports DPFP
Imports System.Data.SqlClient
Imports System.Math
Imports System.Data.OleDb

Partial Public Class frmFacturaRestaurant33
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents lblEstatus As System.Windows.Forms.Label
    Friend WithEvents txtTipoRelacion As Telerik.WinControls.UI.RadTextBox
    ''' <summary>
    ''' The column name clIdentificador is what dgDetalle_CellClick and dgDetalle_CellLeave compare
    ''' against to switch grid editing on and off.
    ''' </summary>
    Friend WithEvents clIdentificador As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clObservaciones As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Double-clicking any cell's content opens an input box prefilled with that row's observation,
    ''' and the answer replaces it. InputBox returns an empty string on Cancel, so cancelling clears
    ''' the observation. sender is used late-bound as the grid, which needs Option Strict off.
    ''' </summary>
    Private Sub dgDetalle_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellContentDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Dim IndRow As Integer
            Dim Temp As String

            IndRow = e.RowIndex

            '=========================
            '   Observaciones
            '=========================
            Temp = InputBox("Observaciones al producto seleccionado", "Observaciones", sender.Rows(IndRow).Cells("clObservaciones").Value)
            ' Observations are capped at 150 characters; for example, a 200-character entry keeps
            ' only its first 150.
            If Temp.Length > 150 Then Temp = Temp.Substring(0, 150)
            sender.Rows(IndRow).Cells("clObservaciones").Value = Temp
        End If
    End Sub


    Private Sub txtCodigoCliente_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodigoCliente.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            ' Enter runs the client search on the typed code. It then reloads the client data from
            ' arrDatosCliente(0) as that array stands after the search, and moves focus to the
            ' shipping-data box.
            fnBuscarCliente(txtCodigoCliente.Text)
            arrDatosCliente = fnDatosCliente(arrDatosCliente(0))
            txtDatosEnvio.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Marks the invoice whose id is in txtidFactura as cancelled ('C') with the server's current
    ''' time, inside a transaction. It then updates the status label. For an invoice with a UUID, it
    ''' also deletes the PDF beside its XML, which has the same path with .xml replaced by .pdf.
    ''' </summary>
    Private Sub CancelacionInternaBD(ByVal vmotivo As String)
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Using cmd As SqlCommand = cn.CreateCommand
                Dim trn As SqlTransaction = cn.BeginTransaction
                cmd.Connection = cn
                cmd.Transaction = trn
                Try
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "UPDATE Facturas Set Estatus = 'C', FechaCancelacion=getdate() Where idFactura = @idFact"
                        .Parameters.AddWithValue("@idFact", txtidFactura.Text)
                        cmd.ExecuteNonQuery()
                    End With
                    ' The commit comes before the label change and the file delete, so the
                    ' cancellation stays in the database even if deleting the PDF fails.
                    trn.Commit()
                    lblEstatus.Text = "Cancelada"
                    lblEstatus.BackColor = Me.BackColor
                    lblEstatus.ForeColor = Color.Red
                    Dim vArchivoPDF As String = ""
                    If txtUUID.Text <> "" And lblEstatus.Text = "Cancelada" Then
                        vArchivoPDF = txtRutaXML.Text.Replace(".xml", ".pdf")
                    End If
                    ' Without a UUID the path stays empty, File.Exists reports no file, and
                    ' nothing is deleted.
                    If System.IO.File.Exists(vArchivoPDF) Then System.IO.File.Delete(vArchivoPDF)
                Catch ex As Exception
                    ' The error is shown. A failure after the commit (the PDF delete) has nothing
                    ' to roll back.
                    If trn.Connection IsNot Nothing Then
                        trn.Rollback()
                    End If
                    ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
                Finally
                    If cn.State = ConnectionState.Open Then cn.Close()
                End Try
            End Using
        End Using
    End Sub

    Private Sub btnCFDiRelacionados_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCFDiRelacionados.Click
        ' Both dialogs are modal and receive the current invoice id as text; this one also gets
        ' the trimmed relation type.
        Dim frmCFD As New frmCFDiRelacionadosRestaurant33(txtidFactura.Text, txtTipoRelacion.Text.Trim)
        frmCFD.StartPosition = FormStartPosition.CenterScreen
        frmCFD.ShowDialog()
    End Sub

    Private Sub btnComplementos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComplementos.Click
        Dim frmCFD As New frmComplementos33(txtidFactura.Text, TipoComprobante33)
        frmCFD.StartPosition = FormStartPosition.CenterScreen
        frmCFD.ShowDialog()
    End Sub


    ''' <summary>
    ''' Clicking a cell in clIdentificador makes the whole grid editable. dgDetalle_CellLeave makes
    ''' it read-only again when a cell of that column is left, so the two handlers open editing on
    ''' entering the column and close it on leaving.
    ''' </summary>
    Private Sub dgDetalle_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
        If dgDetalle.Columns(e.ColumnIndex).Name = "clIdentificador" Then
            If e.RowIndex >= 0 Then
                dgDetalle.ReadOnly = False
            End If
        End If
    End Sub

    Private Sub dgDetalle_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDetalle.CellLeave
        If dgDetalle.Columns(e.ColumnIndex).Name = "clIdentificador" Then
            If e.RowIndex >= 0 Then
                dgDetalle.ReadOnly = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+X is the only key handled. It asks for an Excel file and turns each sheet row into one
    ''' invoice line with quantity 1 and no discount.
    ''' </summary>
    Private Sub frmFacturaRestaurant33_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            Case Keys.Control + Keys.X
                '=========================
                'Carga Productos
                '=========================
                Dim vArchivoEx As String = ""

                Dim DialogX As New OpenFileDialog
                With DialogX
                    .Title = "Seleccionar archivos"
                    .Filter = "Archivos Excel(*.xls;*.xlsx)|*.xls;*xlsx|Todos los archivos(*.*)|*.*"
                    .Multiselect = False
                    .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        vArchivoEx = .FileName
                    End If
                End With

                '==========================================================
                '  Obtener Impuestos
                '==========================================================
                arrDatosProducto = fnDatosProducto("VENTAS")

                ' Primera is the first sheet's name, which LeerHojaExcel uses to fill ds; only
                ' ds.Tables(0) is read.
                Dim Primera As String = ObtenerNombrePrimeraHoja(vArchivoEx)
                Try
                    ' The first sheet row gives the column names, so columns are read by
                    ' name (Folio, Total, Facturado, IVA).
                            Using ds As New DataSet
                                    Using dt As New DataTable
                                        LeerHojaExcel(vArchivoEx, Primera, ds)
                                        Dim frow As DataRow
                                        Dim ProcesoVenta As String
                                        Dim Facturado As String
                                        Dim fIVA As Integer
                                        For Each frow In ds.Tables(0).Rows
                                            ProcesoVenta = ""
                                            Facturado = "0"
                                            Dim Producto As Double = 0
                                            '========================================================================================================================================================================================
                                            'Columnas
                                            '========================================================================================================================================================================================
                                            'FolioVenta, IdentificadorProducto, DescripcionProducto, Cantidad, PrecioUnitario, PrecioUnitarioNeto, Descuento, Importe, Impuesto, IdUnidadContable, IdProductoVenta

                                            fIVA = 1 'Default 16%
                                            '"Tipo_Impuesto"	"Porcentaje"
                                            '"IVA GRAL"	"16.000000"
                                            '"IVA FRON"	"11.000000"
                                            '"EXENTO"	"0.000000"

                                            If DatosEmpresa.RFC = "GAR990512DQ1" Or DatosEmpresa.RFC = "OBU9402185W8" Then
                                                If Not IsDBNull(frow!Folio) Then ProcesoVenta = frow!Folio
                                                ' An empty or null Folio leaves the whole handler,
                                                ' so rows after it are not loaded; lines already
                                                ' added stay in the grid.
                                                If ProcesoVenta = "" Then
                                                    Exit Sub
                                                End If
                                                ' Formatting to "0.00" and converting back rounds
                                                ' the total to two decimals; for example, 99.999
                                                ' becomes 100.
                                                Producto = Format(CDbl(frow!Total), "0.00")
                                            Else
                                                If Not IsDBNull(frow!Folio) Then ProcesoVenta = frow!Folio
                                                If ProcesoVenta = "" Then
                                                    Exit Sub
                                                End If
                                                Producto = Format(CDbl(frow!Total), "0.00")
                                                If Not IsDBNull(frow!Facturado) Then Facturado = frow!Facturado
                                                ' An IVA value of 1 means 16% VAT below, and any
                                                ' other value gives zero VAT.
                                                If Not IsDBNull(frow!IVA) Then fIVA = frow!IVA
                                            End If

                                            ' A line is added only when three things hold: the
                                            ' sheet does not mark it invoiced, no active invoice
                                            ' already has a line with this folio as its
                                            ' identifier, and the total is positive.
                                            If Facturado = "0" And fnFolioFacturado(ProcesoVenta, arrDatosProducto(0)) = False And Producto > 0 Then
                                                '==========================================================================
                                                'Depurar si el IVA viene incluido
                                                '==========================================================================

                                                Dim Descuento As Double = 0
                                                Dim Cantidad As Double = 1
                                                Dim TotalXRen As Double
                                                Dim TotalXRenXDescuento As Double
                                                TotalXRenXDescuento = Round(Producto, 2)
                                                ' With Descuento fixed at 0 and Cantidad at 1,
                                                ' TotalXRen equals the rounded total.
                                                TotalXRen = Round(TotalXRenXDescuento - (TotalXRenXDescuento * Descuento), 2)

                                                '==========================================================================
                                                ' Dif a favor.
                                                '==========================================================================

                                                Dim Iva As Decimal = 0
                                                If fIVA = 1 Then Iva = Round(0.16, 6)

                                                Dim IEPSX As Double = 0
                                                Dim IvaX As Double = 0
                                                Dim Ret As Double = 0


                                                ' Ret, IEPSX and IvaX are all zero here. So the
                                                ' divisor 1 + IVA_ - RET_ used below is 1.16 at 16%
                                                ' VAT and 1 otherwise.
                                                Dim IVA_ As Double = Round(Iva + Ret, 6)
                                                Dim RET_ As Double = Round(IEPSX + IvaX, 6)
                                                ' The sheet total includes VAT, so the net unit
                                                ' price is total divided by the divisor; for
                                                ' example, 116.00 / 1.16 = 100.000000.
                                                Dim PrecioUnitarioNeto As Double = Round(TotalXRenXDescuento / (1.0 + IVA_ - RET_), 6)

                                                Dim dImporteConDescuento = Round(Cantidad * TotalXRenXDescuento, 6)
                                                Dim dImporte = Round(Cantidad * TotalXRen, 6)

                                                Dim PrecioUnitarioNetoXDescuento As Double = Round(dImporteConDescuento / (1.0 + IVA_ - RET_), 2)
                                                Dim ImporteNeto As Double = dImporte / (1.0 + IVA_ - RET_)
                                                Dim dIVA As Double = ImporteNeto * Iva
                                                Dim dIEPS As Double = ImporteNeto * IEPSX
                                                Dim dIvaX As Double = ImporteNeto * IvaX
                                                Dim dIVARET As Double = ImporteNeto * Ret
                                                ' TotalDif is the rounding gap between the
                                                ' two-decimal net and the unrounded net. For a total
                                                ' of 100.00 at 16%, 86.21 - 86.206897 = 0.003103,
                                                ' shown as 0.00.
                                                Dim TotalDif As Double = PrecioUnitarioNetoXDescuento - ImporteNeto
                                                ' Rebuilds the line total from the rounded parts so
                                                ' it matches the shown columns; for a total of
                                                ' 100.00, 86.21 + 13.79 = 100.00.
                                                dImporte = Round(ImporteNeto, 2) + Round(dIVA, 2) + Round(dIVARET, 2) - Round(dIEPS, 2) - Round(dIvaX, 2)

                                                '==========================================================================
                                                'Detalle.
                                                '==========================================================================

                                                With Me.dgDetalle.Rows
                                                    'CID, Folio, Producto, Unidad, Cantidad, Importe, Impuesto, Total, Descripcion, idDetFac, Descuento
                                                    .Add(arrDatosProducto(0), ProcesoVenta, arrDatosProducto(3), Cantidad, PrecioUnitarioNeto, Round(ImporteNeto, 2), Round(dIVA, 2), Round(dImporte, 2), arrDatosProducto(7), "", Descuento, Round(TotalDif, 2), Round(dIEPS, 2), Round(dIvaX, 2), Round(dIVARET, 2), Iva, arrDatosProducto(24), IEPSX, IvaX, arrDatosProducto(26))
                                                    ' Totals are recalculated after each added row, so
                                                    ' an early Exit Sub still leaves them matching the
                                                    ' lines already loaded.
                                                    ActualizaTotal()
                                                End With
                                            End If
                                        Next

                                    End Using
                            End Using
                Catch EX As Exception
                    ' Any error while reading or converting a row stops the load here; rows added
                    ' before it remain in the grid.
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
                End Try
                GC.Collect()
        End Select
    End Sub

    ''' <summary>
    ''' Returns True when at least one detail line of an invoice with Estatus 'A' has
    ''' IdentificadorProducto equal to the folio. Any database error returns False, so the folio is
    ''' then treated as not invoiced and its line gets added.
    ''' </summary>
    Private Function fnFolioFacturado(ByVal vfolio As String, ByVal idProductoVenta As String) As Boolean
        Using CONSU As New SqlConnection(StringConection)
            Try
                Using cmd2 As New SqlClient.SqlCommand
                    With cmd2
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT Count(0)  FROM FacturasDetalle FD, Facturas F Where F.idFactura=FD.idFactura and F.Estatus='A' And IdentificadorProducto = @Folio "
                        .Parameters.AddWithValue("@Folio", vfolio)
                        .Parameters.AddWithValue("@idprod", idProductoVenta)
                        .Connection = CONSU
                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                        Dim Conteo As Integer = .ExecuteScalar()
                        If Conteo > 0 Then
                            Return True
                        Else
                            Return False
                        End If
                    End With
                End Using
            Catch ex As Exception
                Return False
            Finally
                If CONSU.State = ConnectionState.Open Then CONSU.Close()
            End Try
        End Using
    End Function

End Class
