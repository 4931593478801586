' Cancels, searches for, saves and edits purchase documents on the purchase form, and looks up the
' data those actions depend on. Cancelling first checks for registered payments, then runs one
' transaction that marks the purchase cancelled, unlinks its orders, and for each detail row
' adjusts stock through a stored procedure and logs the resulting stock level. Saving checks the
' payment selections, the supplier RFC pattern, the header fields and that there is at least one
' detail row. It then either creates a new purchase after a duplicate-folio check or updates the
' existing header through SPModificarCompra. Which path it takes depends on whether txtidCompra is
' empty. Each lookup function opens its own connection and rethrows any error to its caller.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports ClassCFDi_RALNEZO_V32

Partial Public Class frmCompras
    Inherits Telerik.WinControls.UI.ShapedForm


#Region "Variables"

    ''' <summary>
    ''' Returns how many Pagos rows point at the purchase. Any database error is rethrown, and
    ''' btnEliminar_Click reports it as a failed cancellation.
    ''' </summary>
    Private Function fnTienePago(ByVal idCom As Integer) As Integer
        Using Conexion As New SqlClient.SqlConnection(StringConection)
            Conexion.Open()
            Using cmd As SqlClient.SqlCommand = Conexion.CreateCommand()
                Dim strMensaje As String = ""
                cmd.Connection = Conexion
                Try
                    cmd.CommandText = "Select count(0) From Pagos Where  idCompra= " + idCom.ToString()
                    ' count(0) always yields one row, so with no payments the scalar is 0 rather
                    ' than Nothing. It arrives as a database integer and is converted through
                    ' Double to Integer.
                    Return CInt(CDbl(cmd.ExecuteScalar()))
                Catch ex As Exception
                    Throw
                Finally
                    If (Conexion.State = ConnectionState.Open) Then Conexion.Close()
                End Try
            End Using
        End Using
    End Function


    ''' <summary>
    ''' Cancels the loaded purchase and reverses its stock effect, row by row from the detail grid,
    ''' inside a single transaction.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click
        ' An empty id means no purchase has been loaded or saved yet, so there is nothing to
        ' cancel.
        If txtidCompra.Text = "" Then
            ShowErrorMessage("Debe seleccionar un documento.", DatosEmpresa.Nombre)
            Exit Sub
        End If

        Try
            ' Even one payment blocks cancellation. A non-numeric id or a database error also ends
            ' up in the Catch and aborts.
            If fnTienePago(CInt(txtidCompra.Text)) > 0 Then
                ShowErrorMessage("No se puede cancelar porque ya está registrada como cobrado.", DatosEmpresa.Nombre)
                Exit Sub
            End If
        Catch ex As Exception
            ShowErrorMessage("NO CANCELADO " & ex.Message, DatosEmpresa.Nombre)
            Exit Sub
        End Try

        If MessageBox.Show("¿Seguro desea cancelar esta " + cbTipoDocumento.Text + "?", "Cancelar documento", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            Using Conexion As New SqlClient.SqlConnection(StringConection)
                Conexion.Open()
                Using cmd As SqlCommand = Conexion.CreateCommand()

                    Dim myTrans As SqlTransaction
                    ' Every statement below runs on this transaction, so a failure on any detail
                    ' row undoes the status change and the order unlinking as well.
                    myTrans = Conexion.BeginTransaction()
                    Dim strMensaje As String = ""
                    Dim sSQL As String = ""

                    cmd.Connection = Conexion
                    cmd.Transaction = myTrans

                    Try
                        ' This lookup uses its own connection outside myTrans. When the document
                        ' type has no TipoDocumento row, it falls back to "ingreso".
                        TipoComprobante = fnGetTipoComprobante(cbTipoDocumento.SelectedValue)
                        With cmd
                            .CommandType = CommandType.Text
                            .CommandText = "UPDATE Compras Set Estatus = 'C', FechaCancelacion=getdate() Where idCompra = @idCompra"
                            ' @idCompra stays in the collection and is reused by the Pedidos
                            ' update. It is only removed by Parameters.Clear inside the loop.
                            .Parameters.AddWithValue("@idCompra", txtidCompra.Text)
                            cmd.ExecuteNonQuery()
                        End With


                        With cmd
                            .CommandType = CommandType.Text
                            ' Releases every order that referenced this purchase, so those orders
                            ' no longer point at a cancelled document.
                            .CommandText = "Update Pedidos set idCompra = NULL Where idCompra = @idCompra "
                            cmd.ExecuteNonQuery()
                        End With

                        Dim dblCantidad As String
                        Dim signo As Integer

                        ' The sign is -1 for "ingreso" and "traslado" documents and +1 for any
                        ' other type. It is passed unchanged to SPActualizaExistenciasCompras for
                        ' every row.
                        If TipoComprobante = "ingreso" Or TipoComprobante = "traslado" Then
                            signo = -1
                        Else
                            signo = 1
                        End If

                        For i As Integer = 0 To dgDetalle.Rows.Count - 1

                            Dim idProducto As Integer = dgDetalle.Rows(i).Cells("clidProducto").Value
                            dblCantidad = dgDetalle.Rows(i).Cells("clCantidad").Value

                            Dim dblTotal As Double = CDbl(dgDetalle.Rows(i).Cells("clTotal").Value)
                            Dim dblIva As Double = CDbl(dgDetalle.Rows(i).Cells("clIVADetalle").Value)
                            Dim dblIEPS As Double = CDbl(dgDetalle.Rows(i).Cells("clIEPSDetalle").Value)

                            ' Gives the unit price net of taxes. For example, total 116, IVA 16,
                            ' IEPS 0 and quantity 2 give (116 - 16 - 0) / 2 = 50.
                            Dim cPrecio As Double = ((dblTotal - dblIva - dblIEPS) / CDbl(dblCantidad))

                            Dim PorcientoUtilidad As Double = CDbl(dgDetalle.Rows(i).Cells("clPorcientoUtilidad").Value)
                            ' The Double is turned into text and then stripped of "," and "$"
                            ' before being converted back for the parameter.
                            Dim sPrecio As String = cPrecio
                            With cmd
                                .CommandText = "EXEC SPActualizaExistenciasCompras @idProducto, @Cantidad, @Signo, @Precio, @PorcientoUtilidad;"
                                ' Clears @idCompra and the previous row's values so each procedure
                                ' call gets exactly its five parameters.
                                .Parameters.Clear()
                                .Parameters.AddWithValue("@idProducto", idProducto)
                                ' Commas are removed from the grid text, so "1,200" is sent as
                                ' 1200.
                                .Parameters.AddWithValue("@Cantidad", CDbl(dblCantidad.Replace(",", "")))
                                .Parameters.AddWithValue("@Signo", signo)
                                .Parameters.AddWithValue("@Precio", CDbl(sPrecio.Replace(",", "").Replace("$", "")))
                                .Parameters.AddWithValue("@PorcientoUtilidad", PorcientoUtilidad)
                                cmd.ExecuteNonQuery()
                            End With

                            Dim CantidadEnAlmacen As Double = 0
                            ' Read after the stored procedure on the same transaction, so the
                            ' value includes this row's adjustment. It is stored as
                            ' ExistenciaFinal in the log row.
                            cmd.CommandText = "Select isnull(Existencia,0) as Existencia from Productos   with (NOLOCK) Where idProducto =  " + idProducto.ToString
                            CantidadEnAlmacen = CDbl(cmd.ExecuteScalar())

                            ' The current time is formatted as day/month/year with a T and time,
                            ' then passed to FechaISOconHora before it goes into the INSERT text.
                            Dim fechaModificacion As String = FechaISOconHora(Format(Now, "dd/MM/yyyyTHH:mm:ss"))
                            Dim sObservaciones As String = "CANCELACION COMPRA " + txtFolio.Text
                            ' Logs one AjusteExistencias row per detail line, with Operacion -1,
                            ' the grid quantity, the current user and the stock just read.
                            Dim strSQL As String = "INSERT INTO AjusteExistencias  WITH (ROWLOCK)  " & _
                                "(idProducto " & _
                                ",Fecha  " & _
                                ",Observaciones " & _
                                ",Operacion " & _
                                ",Cantidad  " & _
                                ",idUsuario" & _
                                ", ExistenciaFinal) " & _
                                " VALUES (" & _
                                idProducto & _
                                ",'" & fechaModificacion & _
                                "',@Observaciones,-1,@Cantidad," & _
                                idUsuario & "," & _
                                CantidadEnAlmacen & ")"

                            cmd.CommandText = strSQL
                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("@Observaciones", sObservaciones)
                            cmd.Parameters.AddWithValue("@Cantidad", CDbl(dblCantidad))
                            cmd.ExecuteNonQuery()
                        Next

                        ' Commits only after every detail row succeeded. The status label and
                        ' button change only after the commit.
                        myTrans.Commit()
                        lblEstatus.Text = "Cancelada"
                        lblEstatus.BackColor = Color.Red
                        btnEliminar.Enabled = False
                    Catch ex As Exception
                        ' Any exception rolls back every statement of the cancellation, and the
                        ' form keeps its previous status.
                        myTrans.Rollback()
                        ShowErrorMessage("NO CANCELADO " & ex.Message, DatosEmpresa.Nombre)
                        Exit Sub
                    Finally
                        If Conexion.State = ConnectionState.Open Then Conexion.Close()
                    End Try
                End Using
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Opens the purchase search as a modal dialog and hands it this form instance. The dialog is
    ''' disposed once it closes.
    ''' </summary>
    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Dim frm As New frmCompras

        frm = Me
        Dim FORMA As New frmBuscarCompra(frm)
        FORMA.StartPosition = FormStartPosition.CenterScreen
        FORMA.ShowDialog()
        FORMA.Dispose()
        FORMA = Nothing
        GC.Collect()
    End Sub

    ''' <summary>
    ''' True when the current company already has an active ('A') purchase with the same folio, from
    ''' a supplier whose RFC matches txtCodigoProveedor. Cancelled purchases are not counted, so
    ''' their folio can be used again.
    ''' </summary>
    Private Function fnFacturaExiste() As Boolean
        Using Conexion As New SqlClient.SqlConnection(StringConection)
            Try
                Dim cmd As New SqlClient.SqlCommand
                Using cmd

                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select C.idCompra from Compras C  with (NOLOCK) inner join Proveedor P  with (NOLOCK) on C.idProveedor = P.idProveedor where  C.Estatus ='A' And C.folio=@folio  and C.idEmpresa =@idEmp and P.RFC = @codProd"
                        .Parameters.AddWithValue("@folio", txtFolio.Text)
                        .Parameters.AddWithValue("@codProd", txtCodigoProveedor.Text)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)
                        .Connection = Conexion
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader()
                            ' The result of Read is not used. HasRows alone decides the answer,
                            ' which is True as soon as any matching row exists.
                            dr.Read()
                            If dr.HasRows Then
                                Return True
                            Else

                                Return False
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                Throw
            Finally
                If Conexion.State = ConnectionState.Open Then Conexion.Close()
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Validates the form, then creates a new purchase or updates the loaded one, enabling
    ''' printing, labels, payments and cancellation on success.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click

        ' "0" is the value of the combo's placeholder entry, meaning nothing has been chosen yet.
        If cbFormaPago.SelectedValue = "0" Then
            MessageBox.Show("Debe seleccionar el forma de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbFormaPago.Focus()
            Exit Sub
        End If

        If cbMetodoPago.SelectedValue = "0" Then
            MessageBox.Show("Debe seleccionar el método de pago.", "Información incompleta.", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cbMetodoPago.Focus()
            Exit Sub
        End If

        ' The whole text must be three or four letters, six digits in date-like ranges, then three
        ' letters or digits.
        If Not Regex.IsMatch(txtCodigoProveedor.Text, "^[A-ZÑ&]{3,4}[0-9]{2}[0-1][0-9][0-3][0-9][A-Z0-9][A-Z0-9][0-9A-Z]$") Then
            MessageBox.Show("Teclee un RFC valido", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCodigoProveedor.Focus()
            Exit Sub
        End If

        ' An empty folio is replaced by the current timestamp passed through FechaISOconHora. That
        ' value is also the folio used by the duplicate check.
        If txtFolio.Text = "" Then txtFolio.Text = FechaISOconHora(Now.ToString)


        Cursor.Current = Cursors.WaitCursor
        ' Both the header validation and at least one detail row are required. Otherwise neither
        ' save path runs.
        If ValidaCamposEncabezado() And dgDetalle.RowCount > 0 Then
            ' An empty id means the purchase has never been stored, so it is inserted. Otherwise
            ' the existing record is modified.
            If txtidCompra.Text = "" Then
                Try
                    ' The duplicate check runs only for new purchases. If the check itself fails,
                    ' its message is shown and the save is abandoned.
                    If fnFacturaExiste() Then
                        MessageBox.Show("Factura con ese folio para el proveedor seleccionado ya existe.", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Exit Sub
                End Try
                If GuardarCompra() Then
                    ShowMessage(cbTipoDocumento.Text + " guardada correctamente.", DatosEmpresa.Nombre)
                    btnImprimir.Enabled = True
                    btnEtiquetas.Enabled = True
                    btnPagos.Enabled = True
                    btnEliminar.Enabled = True
                Else
                    ShowErrorMessage("Error al guardar la " + cbTipoDocumento.Text, DatosEmpresa.Nombre)
                End If
            Else
                If ModificarCompra() Then
                    ShowMessage(cbTipoDocumento.Text + " modificada correctamente.", DatosEmpresa.Nombre)
                    btnImprimir.Enabled = True
                    btnEtiquetas.Enabled = True
                    btnPagos.Enabled = True
                    btnEliminar.Enabled = True
                Else
                    ShowErrorMessage("Error al modificar la " + cbTipoDocumento.Text, DatosEmpresa.Nombre)
                End If
            End If
        Else
            ShowErrorMessage("Información incompleta en los datos de la " + cbTipoDocumento.Text, DatosEmpresa.Nombre)
        End If
        Cursor.Current = Cursors.Default
    End Sub



    ''' <summary>
    ''' Updates the header of an existing purchase through SPModificarCompra. It returns True only
    ''' when the procedure ran without error; on an error it shows the message and returns False.
    ''' </summary>
    Private Function ModificarCompra() As Boolean
        Dim func As Boolean = False

        Using Conexion As New SqlClient.SqlConnection(StringConection)
            Conexion.Open()
            Using cmd As SqlCommand = Conexion.CreateCommand()

                Try

                    With cmd
                        .Connection = Conexion
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "SPModificarCompra"
                        .Parameters.AddWithValue("@idCompra", txtidCompra.Text)

                        .Parameters.AddWithValue("@idTipoDocumento", cbTipoDocumento.SelectedValue)
                        ' The first element of arrDatosProveedor is sent as the supplier id.
                        .Parameters.AddWithValue("@idProveedor", arrDatosProveedor(0))
                        .Parameters.AddWithValue("@FolioCompra", txtFolioCompra.Text)
                        .Parameters.AddWithValue("@FormaPago", cbFormaPago.SelectedValue)
                        .Parameters.AddWithValue("@MetodoPago", cbMetodoPago.SelectedValue)
                        .Parameters.AddWithValue("@Folio", txtFolio.Text)
                        .Parameters.AddWithValue("@Observaciones", txtObservaciones.Text)
                        .Parameters.AddWithValue("@idUsuario", idUsuario)
                        .Parameters.AddWithValue("@idMoneda", cbMoneda.SelectedValue)
                        .Parameters.AddWithValue("@idTipoGasto", cbTipoGasto.SelectedValue)
                        .Parameters.AddWithValue("@idCondicionesPago", cbCondicionesPago.SelectedValue)
                        ' "  /  /" is the text of the empty date mask. In that case the parameter
                        ' is left out, so the procedure gets no value for it.
                        If txtFechaVencimientoCredito.Text <> "  /  /" Then
                            .Parameters.AddWithValue("@FechaVencimientoCredito", FechaISO(txtFechaVencimientoCredito.Text))
                        End If
                        .ExecuteNonQuery()
                        func = True
                    End With

                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Return False
                Finally

                    If Conexion.State = ConnectionState.Open Then Conexion.Close()
                End Try
                ' This line is reached only when no exception occurred, and func was set to True
                ' right after the procedure ran.
                Return func
            End Using
        End Using

    End Function

    ''' <summary>
    ''' Returns the TipoComprobante text of a document type, or "ingreso" when no row matches.
    ''' Errors are rethrown, and the lookup runs on its own connection.
    ''' </summary>
    Function fnGetTipoComprobante(ByVal TipoDoc As String) As String
        Using Conexion As New SqlClient.SqlConnection(StringConection)
            Try
                Dim cmd As New SqlClient.SqlCommand
                Using cmd

                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "Select TipoComprobante From TipoDocumento Where idTipoDocumento= @TipoDoc"
                        .Parameters.AddWithValue("@TipoDoc", TipoDoc)
                        .Connection = Conexion
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader()
                            dr.Read()
                            If dr.HasRows Then
                                ' The column value is returned as read and converted to String by
                                ' the function's return type.
                                Return dr("TipoComprobante")
                            Else

                                Return "ingreso"
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                Throw
            Finally
                If Conexion.State = ConnectionState.Open Then Conexion.Close()
            End Try
        End Using
    End Function

#End Region
End Class
