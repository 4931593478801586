Imports System.Data.SqlClient
Imports ClassDatos

Partial Public Class frmEditarRecibosNomina33
    Inherits Telerik.WinControls.UI.ShapedForm


    Sub BuscarDetallesHorasExtra(ByVal idNominaMov As Integer)
        ' Fills the overtime grid for one payroll movement, then shows or hides the overtime
        ' section depending on whether any rows came back.
        dgDetalleHorasExtra.RowCount = 0
        Using cn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idNominaMovimiento,Dias,TipoHoras,HorasExtra,ImportePagadoHorasExtra " & _
                                       "FROM NOMINA_MovimientosHorasExtras WHERE idNominaMovimiento = @idMov  "
                        .Parameters.AddWithValue("@idMov", idNominaMov)

                        .Connection = cn
                        .Connection.Open()

                        Using reader As SqlDataReader = .ExecuteReader()
                            While reader.Read()
                                dgDetalleHorasExtra.Rows.Add(reader("Dias"),
                                                              reader("TipoHoras"),
                                                              reader("HorasExtra"),
                                                              reader("ImportePagadoHorasExtra"))
                                ' Runs once per row read, so an empty result never calls it.
                                ActualizaTotal()
                            End While
                            reader.Close()

                            ' This is reached only if the query succeeds; on an exception the
                            ' section's visibility stays as it was.
                            If dgDetalleHorasExtra.RowCount > 0 Then
                                MostrarHorasExtras(True)
                            Else
                                MostrarHorasExtras(False)
                            End If

                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End Using
    End Sub
    ''' <summary>
    ''' Shows the sum of other-payment amounts for one payroll movement, formatted as currency.
    ''' </summary>
    Sub BuscarTotalOtroPago(ByVal idNominaMov As Integer)
        ' Reset first so a failed query does not leave the previous movement's total on screen.
        txtTotalOtroPago.Text = "0"
        Using cn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT Sum(ImporteOtroPago) as ImporteOtroPago " & _
                                       "FROM NOMINA_MovimientosOtroPago WHERE idNominaMovimiento = @idMov  "
                        .Parameters.AddWithValue("@idMov", idNominaMov)

                        .Connection = cn
                        .Connection.Open()

                        Using reader As SqlDataReader = .ExecuteReader()

                            reader.Read()
                            If reader.HasRows Then
                                ' With the "c" format, 1500 shows as "$1,500.00" under a culture
                                ' such as es-MX; the symbol and separators follow the current
                                ' culture.
                                txtTotalOtroPago.Text = Format(reader("ImporteOtroPago"), "c")
                            End If

                            reader.Close()



                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End Using
    End Sub

    Private Sub txtClavePercepcion_Leave(sender As Object, e As EventArgs)
        ' The lookup uses the type box, not the clave box. Element 3 always overwrites the label.
        ' An empty element 0 is treated as no match, so the clave and focus are left alone.
        arrPercepciones = fnDatosPercepcion(txtTipoPercepcion.Text)
        lblTipoPercepcion.Text = arrPercepciones(3)
        If arrPercepciones(0) <> "" Then
            txtClavePercepcion.Text = arrPercepciones(2)
            txtClavePercepcion.Focus()
        End If

        ' Each code group below sets its own fields visible and hides them for every other code.
        ' Switching away from a type therefore hides that type's fields.
        If (txtTipoPercepcion.Text = "045") Then
            lblValorMercado.Visible = True
            txtValorMercado.Visible = True
            lblPrecioAlOtorgarse.Visible = True
            txtPrecioAlOtorgarse.Visible = True
        Else
            lblValorMercado.Visible = False
            txtValorMercado.Visible = False
            lblPrecioAlOtorgarse.Visible = False
            txtPrecioAlOtorgarse.Visible = False
        End If


        If (txtTipoPercepcion.Text = "022" Or txtTipoPercepcion.Text = "023" Or txtTipoPercepcion.Text = "025") Then
            lblTotalPagado.Visible = True
            txtTotalPagado.Visible = True
            lblNumAnosServicios.Visible = True
            txtNumAnosServicios.Visible = True
            lblUltimoSueldoMensOrd.Visible = True
            txtUltimoSueldoMensOrd.Visible = True
            lblIngresoAcumulable.Visible = True
            txtIngresoAcumulable.Visible = True
            lblIngresoNoAcumulable.Visible = True
            txtIngresoNoAcumulable.Visible = True
        Else
            lblTotalPagado.Visible = False
            txtTotalPagado.Visible = False
            lblNumAnosServicios.Visible = False
            txtNumAnosServicios.Visible = False
            lblUltimoSueldoMensOrd.Visible = False
            txtUltimoSueldoMensOrd.Visible = False
            lblIngresoAcumulable.Visible = False
            txtIngresoAcumulable.Visible = False
            lblIngresoNoAcumulable.Visible = False
            txtIngresoNoAcumulable.Visible = False
        End If

        If (txtTipoPercepcion.Text = "039" Or txtTipoPercepcion.Text = "044") Then
            If (txtTipoPercepcion.Text = "039") Then
                txtTotalUnaExhibicion.Visible = True
                txtIngresoAcumulablePension.Visible = True
                txtIngresoNoAcumulablePension.Visible = True
                lblTotalUnaExhibicion.Visible = True
                lblIngresoAcumulablePension.Visible = True
                lblIngresoNoAcumulablePension.Visible = True
            ElseIf (txtTipoPercepcion.Text = "044") Then
                txtTotalParcialidad.Visible = True
                txtMontoDiario.Visible = True
                txtIngresoAcumulablePension.Visible = True
                txtIngresoNoAcumulablePension.Visible = True
                lblTotalParcialidad.Visible = True
                lblMontoDiario.Visible = True
                lblIngresoAcumulablePension.Visible = True
                lblIngresoNoAcumulablePension.Visible = True
            End If
        Else
            txtTotalParcialidad.Visible = False
            txtMontoDiario.Visible = False
            txtTotalUnaExhibicion.Visible = False
            txtIngresoAcumulablePension.Visible = False
            txtIngresoNoAcumulablePension.Visible = False
            lblTotalUnaExhibicion.Visible = False
            lblIngresoAcumulablePension.Visible = False
            lblIngresoNoAcumulablePension.Visible = False
            lblTotalParcialidad.Visible = False
            lblMontoDiario.Visible = False
        End If

    End Sub

    Private Sub txtTipoDeduccion_Leave(sender As Object, e As EventArgs)
        ' Same lookup pattern as for percepciones: element 3 is the label, and element 2 is copied
        ' only when element 0 is non-empty.
        arrDeducciones = fnDatosDeduccion(txtTipoDeduccion.Text)
        lblTipoDeduccion.Text = arrDeducciones(3)
        If arrDeducciones(0) <> "" Then
            txtClaveDeduccion.Text = arrDeducciones(2)
            txtClaveDeduccion.Focus()
        End If

    End Sub

    Private Sub txtTipoIncapacidad_Leave(sender As Object, e As EventArgs)
        arrIncapacidad = fnDatosIncapacidad(txtTipoIncapacidad.Text)
        ' The incapacity lookup takes its label from element 2, not 3.
        lblTipoIncapacidad.Text = arrIncapacidad(2)
        If arrIncapacidad(0) <> "" Then
            txtDiasIncapacidad.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Turns Enter into Tab so Enter moves to the next control. Marking the key handled keeps the
    ''' Enter character out of the control.
    ''' </summary>
    Private Sub SimularTeclaTAB(ByVal sender As Object,
                                ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
    ''' <summary>
    ''' Each loader clears its own grid first, so applying a template replaces the existing lines
    ''' rather than merging with them.
    ''' </summary>
    Private Sub CargaPlantilla(ByVal idPlantilla As Integer)

        Call BuscarDetallesPlantillaPercepciones(idPlantilla)
        Call BuscarDetallesPlantillaDeducciones(idPlantilla)


    End Sub
    Sub BuscarDetallesPlantillaPercepciones(ByVal idPlantilla As Integer)
        dgDetallePercepcion.RowCount = 0
        Using cn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idPlantillaReciboPercepcion,TipoPercepcion,ClavePercepcion " & _
                                       ",ConceptoPercepcion,ImporteGravadoPercepcion,ImporteExentoPercepcion" & _
                                       " FROM NOMINA_PlantillaReciboPercepcion WHERE idPlantillaRecibo = @idPlantilla  "
                        .Parameters.AddWithValue("@idPlantilla", idPlantilla)

                        .Connection = cn
                        .Connection.Open()
                        Using reader As SqlDataReader = .ExecuteReader()
                            While reader.Read()

                                ' The first column holds the template line id, not a receipt id.
                                dgDetallePercepcion.Rows.Add(reader("idPlantillaReciboPercepcion"),
                                                            reader("TipoPercepcion"),
                                                             reader("ClavePercepcion"),
                                                             reader("ConceptoPercepcion"),
                                                             reader("ImporteGravadoPercepcion"),
                                                             reader("ImporteExentoPercepcion"))
                                ActualizaTotal()
                            End While
                            reader.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End Using
    End Sub
    Sub BuscarDetallesPlantillaDeducciones(ByVal idPlantilla As Integer)
        dgDetalleDeduccion.RowCount = 0
        Using cn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idPlantillaReciboDeduccion,TipoDeduccion,ClaveDeduccion " & _
                                       ",ConceptoDeduccion,ImporteGravadoDeduccion,ImporteExentoDeduccion" & _
                                       " FROM NOMINA_PlantillaReciboDeduccion WHERE idPlantillaRecibo = @idPlantilla  "
                        .Parameters.AddWithValue("@idPlantilla", idPlantilla)

                        .Connection = cn
                        .Connection.Open()

                        Using reader As SqlDataReader = .ExecuteReader()
                            While reader.Read()

                                dgDetalleDeduccion.Rows.Add(reader("idPlantillaReciboDeduccion"),
                                                             reader("TipoDeduccion"),
                                                             reader("ClaveDeduccion"),
                                                             reader("ConceptoDeduccion"),
                                                             reader("ImporteGravadoDeduccion"),
                                                             reader("ImporteExentoDeduccion"))
                                ActualizaTotal()
                            End While
                            reader.Close()
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End Using
    End Sub


    Private Sub dgDetallePercepcion_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Dim ind As Integer = e.RowIndex
            Dim observaciones As String
            ' The current note is offered as the default. InputBox returns an empty string on
            ' Cancel, so cancelling clears the note.
            observaciones = InputBox("Observaciones al concepto seleccionado", "Observaciones", sender.Rows(ind).Cells("clObservacionesPercepcion").Value)
            If observaciones.Length > 150 Then
                observaciones = observaciones.Substring(0, 149)
            End If
            sender.Rows(ind).Cells("clObservacionesPercepcion").Value = observaciones
        End If
    End Sub
    Private Sub dgDetalleDeduccion_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Dim ind As Integer = e.RowIndex
            Dim observaciones As String
            observaciones = InputBox("Observaciones al concepto seleccionado", "Observaciones", sender.Rows(ind).Cells("clObservacionesDeduccion").Value)
            If observaciones.Length > 150 Then
                observaciones = observaciones.Substring(0, 149)
            End If
            sender.Rows(ind).Cells("clObservacionesDeduccion").Value = observaciones
        End If
    End Sub

    ''' <summary>
    ''' Copies the pay dates and days into form-level values only after the payment date passes both
    ''' checks. On failure the copies are skipped and focus returns to the field.
    ''' </summary>
    Private Sub txtFechaPago_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim f As Date
        Try
            ' Spaces are removed before counting, so only text with exactly 10 other characters,
            ' such as "15/03/2024", gets past this check.
            If sender.Text.Trim.replace(" ", "").Length = 10 Then
                ' Assigning to a Date is the real validity test. Text of the right length that is
                ' not a date, such as month 13, throws and is reported by the Catch.
                f = sender.Text
                FechaPago = txtFechaPago.Text
                FechaInicialPago = txtFechaInicialPago.Text
                FechaFinalPago = txtFechaFinalPago.Text
                NumDiasPagados = txtDiasPagados.Text
            Else
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                ' Keeps the user on the field until the date is fixed.
                sender.Focus()
                Exit Sub
            End If

        Catch ex As Exception
            datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
            sender.Focus()
        End Try

    End Sub
    Private Sub txtDiasPagados_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        NumConFracTextBox(sender, e)

    End Sub
    Private Sub txtDiasPagados_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The days value is also copied when the payment date validates; this keeps it current
        ' when only the days field is edited.
        NumDiasPagados = txtDiasPagados.Text
    End Sub
    ''' <summary>
    ''' Makes the grid editable only after a click on one of the listed amount or concept columns.
    ''' Header clicks (row -1) are ignored, and nothing here sets ReadOnly back to True.
    ''' </summary>
    Private Sub dgDetallePercepcion_CellClick(sender As Object, e As DataGridViewCellEventArgs)

        ' The list includes deduction column names as well as percepción ones.
        If sender.Columns(e.ColumnIndex).Name = "clImportePercepcionGravado" _
        Or sender.Columns(e.ColumnIndex).Name = "clImportePercepcionExento" _
        Or sender.Columns(e.ColumnIndex).Name = "clImporteDeduccionGravado" _
        Or sender.Columns(e.ColumnIndex).Name = "clImporteDeduccionExento" _
        Or sender.Columns(e.ColumnIndex).Name = "clConceptoPercepcion" _
        Or sender.Columns(e.ColumnIndex).Name = "clConceptoDeduccion" Then
            If e.RowIndex >= 0 Then
                sender.ReadOnly = False
            End If
        End If
    End Sub
End Class
