Imports System.Data.SqlClient
Imports ClassDatos
Imports Telerik.WinControls.UI
Imports Telerik.WinControls
Imports Telerik.WinControls.Enumerations

Partial Public Class frmPuntodeVenta
    Inherits System.Windows.Forms.Form

    Friend arrDatosProducto() As String

    Friend WithEvents dgDetalle As System.Windows.Forms.DataGridView
    Friend WithEvents txtidTicketPendiente As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents clidProductoSeries As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clBtnSeries As System.Windows.Forms.DataGridViewButtonColumn

    Private Sub EditarArticuloAgregaDetallePaquete(ByVal vidProducto As String, ByVal vcantidad As String, ByVal numFila As Integer)
        Dim arrServicios(60) As String
        Dim vFila As Integer = numFila
        Using ctaCon As New SqlConnection(StringConection)

            Try
                Using cmdGetPaquete As New SqlCommand

                    With cmdGetPaquete
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idProductoHijo,Cantidad FROM ProductoPaquete with (NOLOCK) Where idProducto = @idProducto  "
                        .Parameters.AddWithValue("@idProducto", vidProducto)
                        .Connection = ctaCon
                        .Connection.Open()

                        Dim vCant As Double
                        Dim vProductoHijo As Integer
                        Using dr As SqlDataReader = .ExecuteReader()
                            While dr.Read
                                vCant = dr("Cantidad")
                                vProductoHijo = dr("idProductoHijo")
                                arrServicios = fnDatosProducto(vProductoHijo)

                                'Inicializa Grid
                                numFila += 1
                                dgDetalle.Rows.Insert(numFila,
                                                      arrServicios(0),
                                                      arrServicios(2),
                                                      arrServicios(12),
                                                      arrServicios(3),
                                                      vCant * vcantidad,
                                                      "0",
                                                      "0",
                                                      "0",
                                                      "0",
                                                      "0",
                                                      "0",
                                                      "0",
                                                      "0",
                                                      "0",
                                                      arrServicios(7),
                                                      "0",
                                                      "0",
                                                      "0",
                                                      "0",
                                                      "",
                                                      "",
                                                      "",
                                                      "",
                                                      "",
                                                      "",
                                                      "",
                                                      "",
                                                      "",
                                                      "",
                                                      0,
                                                      "",
                                                      "",
                                                      "0",
                                                      "0",
                                                      "0",
                                                      arrServicios(26),
                                                      "",
                                                      "-1",
                                                      "1",
                                                      "",
                                                      "0",
                                                      "0")
                            End While
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                MessageBox.Show("Error al cargar el detalle del paquete: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Finally
                If ctaCon.State = ConnectionState.Open Then
                    ctaCon.Close()
                End If
            End Try
        End Using
    End Sub

    Private Function InactivarSeries(ByVal idFact As String) As System.Collections.ArrayList
        Dim queryProducto As String = ""
        Dim alProducto As New ArrayList
        For i = 0 To dgDetalle.Rows.Count - 1
            Dim vdatos As String = dgDetalle.Rows(i).Cells("clidProductoSeries").Value
            If vdatos <> "" And vdatos <> "()" Then
                queryProducto = "UPDATE ProductosDetalle WITH (ROWLOCK) SET ACTIVO=0, idFactura=" + idFact + " WHERE idProductoDetalle in " & vdatos
                alProducto.Add(queryProducto)
            End If
        Next
        Return alProducto
    End Function

    Private Function ActivarSeries() As System.Collections.ArrayList
        Dim queryProducto As String = ""
        Dim alProducto As New ArrayList
        For i = 0 To dgDetalle.Rows.Count - 1
            Dim vdatos As String = dgDetalle.Rows(i).Cells("clidProductoSeries").Value
            If vdatos <> "" And vdatos <> "()" Then
                queryProducto = "UPDATE ProductosDetalle WITH (ROWLOCK) SET ACTIVO=1, idFactura='' WHERE idProductoDetalle in " + vdatos
                alProducto.Add(queryProducto)
            End If
        Next
        Return alProducto
    End Function
    Private Sub AgregaDetallePaquete(ByVal vidProducto As String, ByVal vcantidad As String)
        Using ctaCon As New SqlConnection(StringConection)
            Try
                Using cmdGetPaquete As New SqlCommand

                    With cmdGetPaquete
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idProductoHijo,Cantidad FROM ProductoPaquete with (NOLOCK) Where idProducto = @idProducto  "
                        .Parameters.AddWithValue("@idProducto", vidProducto)
                        .Connection = ctaCon
                        .Connection.Open()

                        Dim vCant As Double
                        Dim vProductoHijo As Integer
                        Using dr As SqlDataReader = .ExecuteReader()
                            While dr.Read
                                vCant = dr("Cantidad")
                                vProductoHijo = dr("idProductoHijo")
                                arrDatosProducto = fnDatosProducto(vProductoHijo)

                                'Inicializa Grid
                                dgDetalle.Rows.Add(arrDatosProducto(0),
                                                   arrDatosProducto(2),
                                                   arrDatosProducto(12),
                                                   arrDatosProducto(3),
                                                   vCant * vcantidad,
                                                   "0",
                                                   "0",
                                                   "0",
                                                   "0",
                                                   "0",
                                                   "0",
                                                   "0",
                                                   "0",
                                                   "0",
                                                   arrDatosProducto(7),
                                                   "0",
                                                   "0",
                                                   "0",
                                                   "0",
                                                   "",
                                                   "",
                                                   "",
                                                   "",
                                                   "",
                                                   "",
                                                   "",
                                                   "",
                                                   "",
                                                   "",
                                                   0,
                                                   "",
                                                   "",
                                                   "0",
                                                   "0",
                                                   "0",
                                                   arrDatosProducto(26),
                                                   "",
                                                   "-1",
                                                   "1",
                                                   "",
                                                   "0",
                                                   "0",
                                                   "",
                                                   "")
                                Dim num As Integer = dgDetalle.RowCount - 1
                                Dim vSeries As String = dgDetalle.Rows(num).Cells("clidProductoSeries").Value
                                Dim frmDetallePrec As New frmPuntodeVenta
                                frmDetallePrec = Me
                                If CInt(arrDatosProducto(21)) > 0 Then
                                    dgDetalle.Columns("clBtnSeries").Visible = True
                                    Dim pUnitario As New frmPuntoVentaDetalleSerie(frmDetallePrec, CInt(arrDatosProducto(0)), CStr(vCant * vcantidad), num, vSeries)
                                    pUnitario.StartPosition = FormStartPosition.CenterScreen
                                    pUnitario.ShowDialog()

                                    pUnitario.Dispose()
                                    pUnitario = Nothing
                                    frmDetallePrec = Nothing
                                End If

                            End While
                            dr.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
                MessageBox.Show("Error al agregar el detalle del paquete: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Finally
                If ctaCon.State = ConnectionState.Open Then
                    ctaCon.Close()
                End If
            End Try
        End Using
    End Sub

    Private Sub txtPorcentajeDescuento_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPorcentajeDescuento.KeyPress
        NumConFracPositivos(sender, e)

        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregar.PerformClick()
        End If
    End Sub

    Private Sub EliminaTicketPendienteDetalle(ByVal idprod As String)
        Dim vidProducto As String = idprod

        Dim QueryTK As String = "Delete from TicketPendienteDetalle where idProducto= @idProducto and idTicketPendiente = @idTicketPendiente"

        Using ctaCon As New SqlConnection(StringConection)
            Try
                Using cmdElimina As New SqlCommand
                    With cmdElimina
                        .CommandType = CommandType.Text
                        .CommandText = QueryTK
                        .Parameters.AddWithValue("@idProducto", vidProducto)
                        .Parameters.AddWithValue("@idTicketPendiente", txtidTicketPendiente.Text)
                        .Connection = ctaCon
                        .Connection.Open()
                        .ExecuteNonQuery()
                    End With
                End Using
            Catch ex As Exception
                MessageBox.Show("Error al eliminar el detalle del ticket pendiente: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Finally
                If ctaCon.State = ConnectionState.Open Then
                    ctaCon.Close()
                End If
            End Try
        End Using
    End Sub

End Class
