Imports System.Data.SqlClient
Imports ClassDatos

Partial Public Class frmEditarRecibosNomina33
    Inherits Telerik.WinControls.UI.ShapedForm


    Sub BuscarDetallesHorasExtra(ByVal idNominaMov As Integer)
        ' Fills the overtime grid for one payroll movement, then shows or hides the overtime
        ' section depending on whether any rows came back.
        dgDetalleHorasExtra.RowCount = 0
        ' Each call opens its own connection. Any exception in the query or while filling the grid
        ' is caught below and shows no message, so the grid keeps whatever rows were added before
        ' it.
        Using cn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idNominaMovimiento,Dias,TipoHoras,HorasExtra,ImportePagadoHorasExtra " & _
                                       "FROM NOMINA_MovimientosHorasExtras WHERE idNominaMovimiento = @idMov  "
                        .Parameters.AddWithValue("@idMov", idNominaMov)

                        .Connection = cn
                        ' The command's Connection is the same object as cn, so the Finally block
                        ' can test cn.State to see whether this Open succeeded.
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
                ' The Using block disposes the connection in any case. This check only skips Close
                ' when Open itself failed and the state never became Open.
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
        ' Uses the same connection and error pattern as the overtime loader. An exception leaves
        ' the box at the "0" set just above.
        Using cn As New SqlConnection(StringConection)
            Try
                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        ' SUM with no GROUP BY returns exactly one row, even when the movement has
                        ' no other payments. In that case the single value is NULL.
                        .CommandText = "SELECT Sum(ImporteOtroPago) as ImporteOtroPago " & _
                                       "FROM NOMINA_MovimientosOtroPago WHERE idNominaMovimiento = @idMov  "
                        .Parameters.AddWithValue("@idMov", idNominaMov)

                        .Connection = cn
                        .Connection.Open()

                        Using reader As SqlDataReader = .ExecuteReader()

                            reader.Read()
                            ' The aggregate always yields a row, so this is true whenever the
                            ' query ran. The Read just before it is what positions the reader on
                            ' that row.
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

    Private Sub txtClavePercepcion_Leave(sender As Object, e As EventArgs) Handles txtTipoPercepcion.Leave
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

        ' Types 039 and 044 share the two pension income boxes. Type 039 also shows the
        ' one-payment total, and 044 also shows the instalment and the daily amount.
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

    Private Sub txtTipoDeduccion_Leave(sender As Object, e As EventArgs) Handles txtTipoDeduccion.Leave
        ' Same lookup pattern as for percepciones: element 3 is the label, and element 2 is copied
        ' only when element 0 is non-empty.
        arrDeducciones = fnDatosDeduccion(txtTipoDeduccion.Text)
        lblTipoDeduccion.Text = arrDeducciones(3)
        If arrDeducciones(0) <> "" Then
            txtClaveDeduccion.Text = arrDeducciones(2)
            txtClaveDeduccion.Focus()
        End If

    End Sub

    Private Sub txtTipoIncapacidad_Leave(sender As Object, e As EventArgs) Handles txtTipoIncapacidad.Leave
        arrIncapacidad = fnDatosIncapacidad(txtTipoIncapacidad.Text)
        ' The incapacity lookup takes its label from element 2, not 3.
        lblTipoIncapacidad.Text = arrIncapacidad(2)
        If arrIncapacidad(0) <> "" Then
            ' On a match the cursor goes straight to the days box, because an incapacity has no
            ' separate clave box to fill.
            txtDiasIncapacidad.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Turns Enter into Tab so Enter moves to the next control. Marking the key handled keeps the
    ''' Enter character out of the control.
    ''' </summary>
    Private Sub SimularTeclaTAB(ByVal sender As Object,
                                ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Keys.Enter converts to the carriage-return character, which is what KeyPress reports
        ' when Enter is pressed.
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

        ' Only the percepción and deducción grids are loaded. The incapacity and overtime grids
        ' are left as they are.
        Call BuscarDetallesPlantillaPercepciones(idPlantilla)
        Call BuscarDetallesPlantillaDeducciones(idPlantilla)


    End Sub
    ''' <summary>
    ''' Loads a template's percepción lines. Only the first six grid cells are filled, so the
    ''' optional amount columns of these rows start empty.
    ''' </summary>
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
                                ' ActualizaTotal recounts every grid after each row, so the totals
                                ' are current whichever loader finishes last.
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
    ''' <summary>
    ''' Same pattern as the percepción template loader, but it fills the deduction grid from the
    ''' deduction template table.
    ''' </summary>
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

                                ' The deduction grid has one amount column, so the gravado and
                                ' exento amounts are added together: 300 and 50 show as 350. The
                                ' trailing empty string fills the observations cell.
                                dgDetalleDeduccion.Rows.Add(reader("idPlantillaReciboDeduccion"),
                                                             reader("TipoDeduccion"),
                                                             reader("ClaveDeduccion"),
                                                             reader("ConceptoDeduccion"),
                                                             Val(reader("ImporteGravadoDeduccion")) + Val(reader("ImporteExentoDeduccion")), "")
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


    Private Sub dgDetallePercepcion_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetallePercepcion.CellContentDoubleClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Dim ind As Integer = e.RowIndex
            Dim observaciones As String
            ' The current note is offered as the default. InputBox returns an empty string on
            ' Cancel, so cancelling clears the note.
            observaciones = InputBox("Observaciones al concepto seleccionado", "Observaciones", sender.Rows(ind).Cells("clObservacionesPercepcion").Value)
            If observaciones.Length > 150 Then
                observaciones = observaciones.Substring(0, 149)
            End If
            ' sender is the grid that raised the event and is used late-bound, so the column name
            ' must exist in that grid.
            sender.Rows(ind).Cells("clObservacionesPercepcion").Value = observaciones
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the percepción handler, but reads and writes the deduction observations column
    ''' instead.
    ''' </summary>
    Private Sub dgDetalleDeduccion_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetalleDeduccion.CellContentDoubleClick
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
    Private Sub txtFechaPago_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFechaPago.Leave
        ' f exists only so that the assignment below forces a conversion of the text to a date.
        Dim f As Date
        Try
            ' Spaces are removed before counting, so only text with exactly 10 other characters,
            ' such as "15/03/2024", gets past this check.
            If sender.Text.Trim.replace(" ", "").Length = 10 Then
                ' Assigning to a Date is the real validity test. Text of the right length that is
                ' not a date, such as month 13, throws and is reported by the Catch.
                f = sender.Text
                ' FechaFinalPago is the end date that btnGuardar_Click uses to compute the
                ' seniority weeks.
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
            ' Reached when text of the right length does not convert to a date under the current
            ' culture. The form-level copies keep their previous values.
            datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
            sender.Focus()
        End Try

    End Sub
    Private Sub txtDiasPagados_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDiasPagados.KeyPress
        NumConFracTextBox(sender, e)

    End Sub
    Private Sub txtDiasPagados_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDiasPagados.Leave
        ' The days value is also copied when the payment date validates; this keeps it current
        ' when only the days field is edited.
        NumDiasPagados = txtDiasPagados.Text
    End Sub
    ''' <summary>
    ''' Makes the grid editable only after a click on one of the listed amount or concept columns.
    ''' Header clicks (row or column -1) are ignored, and nothing here sets ReadOnly back to True.
    ''' </summary>
    Private Sub dgDetallePercepcion_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetallePercepcion.CellClick, dgDetalleDeduccion.CellClick
        If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub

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

#Region "Carga, captura y guardado del recibo"

    ''' <summary>
    ''' The lookups of the type boxes: 0 id, 1 type key, 2 key (or, for a disability, its name),
    ''' 3 name; every slot is "" when the key is not in the catalog.
    ''' </summary>
    Public arrPercepciones(5) As String
    Public arrDeducciones(5) As String
    Public arrIncapacidad(5) As String

    ''' <summary>
    ''' The run's dates and days as the header shows them, kept when the payment date is left.
    ''' </summary>
    Private FechaPago, FechaInicialPago, FechaFinalPago, NumDiasPagados As String
    Private FechaInicioRelLaboral As Object

    ''' <summary>
    ''' The id arrives as text and Load converts it with CInt, so it must be numeric text. The shape
    ''' is set before InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New(ByVal idReciboNomina As String)
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        InitializeComponent()
        ld_idReciboNomina = idReciboNomina
    End Sub

    ''' <summary>
    ''' Shows the receipt: the employee and the run in the header, then its saved lines. A receipt
    ''' with no saved lines starts from the employee's template.
    ''' </summary>
    Private Sub frmEditarRecibosNomina33_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' cargando stays True through every loading call below and is set back to False at the end
        ' of this handler.
        cargando = True
        cbTipoHoras.Items.Clear()
        cbTipoHoras.Items.AddRange(New Object() {"Dobles", "Triples", "Simples"})
        ' Index 0 of the list just added makes "Dobles" the default hour type.
        cbTipoHoras.SelectedIndex = 0
        FillOrigenRecurso(cbOrigenRecurso)
        txtidNominaMovimiento.Text = ld_idReciboNomina

        Dim idPlantilla As Integer = 0
        Using cn As New SqlConnection(StringConection)
            ' The template id falls back from the movement to the employee and then to 0; a 0
            ' later skips template loading. A payroll with no type yields 'O', and a missing
            ' relation type yields '0'.
            Using cmd As New SqlCommand("SELECT NM.idNomina, NM.idEmpleado, NM.idEmpresa, ISNULL(NM.idPlantillaRecibo, ISNULL(E.idPlantillaRecibo,0)) AS idPlantillaRecibo, " &
                                        "ISNULL(E.NumeroEmpleado,'') AS NumeroEmpleado, ISNULL(E.NombreEmpleado,'') AS NombreEmpleado, ISNULL(NM.Serie,'') AS Serie, ISNULL(NM.Folio,0) AS Folio, " &
                                        "NM.Fecha, N.FechaPago, N.FechaInicialPago, N.FechaFinalPago, ISNULL(N.NumDiasPagados,0) AS NumDiasPagados, ISNULL(CONVERT(varchar(1), N.idTipoNomina),'O') AS idTipoNomina, " &
                                        "ISNULL(NM.UUID,'') AS UUID, ISNULL(NM.TipoRelacion,'0') AS TipoRelacion, ISNULL(E.RfcPatronOrigen,'') AS RfcPatronOrigen, E.FechaInicioRelLaboral " &
                                        "FROM NOMINA_Movimientos NM INNER JOIN NOMINA N ON N.idNomina = NM.idNomina LEFT JOIN Empleados E ON E.idEmpleado = NM.idEmpleado " &
                                        "WHERE NM.idNominaMovimiento = @id", cn)
                cmd.Parameters.AddWithValue("@id", ld_idReciboNomina)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    ' If no movement matches, the header boxes keep their designer values and
                    ' idPlantilla stays 0.
                    If dr.Read() Then
                        txtidNomina.Text = CStr(dr("idNomina"))
                        txtidEmpleado.Text = CStr(dr("idEmpleado"))
                        txtidEmpresa.Text = CStr(dr("idEmpresa"))
                        idPlantilla = CInt(dr("idPlantillaRecibo"))
                        txtCodigoEmpleado.Text = CStr(dr("NumeroEmpleado"))
                        lblNombreEmpleado.Text = CStr(dr("NombreEmpleado"))
                        txtSerie.Text = CStr(dr("Serie"))
                        txtFolio.Text = CStr(dr("Folio"))
                        If Not IsDBNull(dr("Fecha")) Then txtFecha.Text = Format(CDate(dr("Fecha")), "dd/MM/yyyy")
                        If Not IsDBNull(dr("FechaPago")) Then txtFechaPago.Text = Format(CDate(dr("FechaPago")), "dd/MM/yyyy")
                        If Not IsDBNull(dr("FechaInicialPago")) Then txtFechaInicialPago.Text = Format(CDate(dr("FechaInicialPago")), "dd/MM/yyyy")
                        If Not IsDBNull(dr("FechaFinalPago")) Then txtFechaFinalPago.Text = Format(CDate(dr("FechaFinalPago")), "dd/MM/yyyy")
                        ' The "0.###" format drops needless decimals: 15 shows as "15" and 7.5 as
                        ' "7.5", with at most three decimal places.
                        txtDiasPagados.Text = Format(CDec(dr("NumDiasPagados")), "0.###")
                        txtidTipoNomina.Text = CStr(dr("idTipoNomina"))
                        txtUUID.Text = CStr(dr("UUID"))
                        txtTipoRelacion.Text = CStr(dr("TipoRelacion"))
                        txtRfcPatronOrigen.Text = CStr(dr("RfcPatronOrigen"))
                        ' Kept as the raw reader value, which may be DBNull. The save checks for
                        ' both DBNull and Nothing before using it.
                        FechaInicioRelLaboral = dr("FechaInicioRelLaboral")
                    End If
                End Using
            End Using
        End Using
        ' Seeds the form-level copies from the header, so they hold the loaded values even if the
        ' payment date box is never left.
        FechaPago = txtFechaPago.Text
        FechaInicialPago = txtFechaInicialPago.Text
        FechaFinalPago = txtFechaFinalPago.Text
        NumDiasPagados = txtDiasPagados.Text

        ' Saved lines take precedence. The template is applied only when the receipt has no lines
        ' in any of the three grids and a template id was found.
        If Not BuscarDetallesRecibo(CInt(ld_idReciboNomina)) AndAlso idPlantilla <> 0 Then
            CargaPlantilla(idPlantilla)
        End If
        BuscarDetallesHorasExtra(CInt(ld_idReciboNomina))
        BuscarTotalOtroPago(CInt(ld_idReciboNomina))
        ' This final recount is needed because BuscarTotalOtroPago only writes the text box, and
        ' ActualizaTotal reads the other payment back from that box through Monto.
        ActualizaTotal()
        cargando = False
    End Sub

    ''' <summary>
    ''' Fills the perception, deduction and disability grids with the receipt's saved lines;
    ''' False when it has none yet.
    ''' </summary>
    Private Function BuscarDetallesRecibo(ByVal idNominaMov As Integer) As Boolean
        ' One command and one adapter serve all three procedures; only CommandText changes. Each
        ' result goes into a DataSet table named after its procedure, which is how the loops below
        ' find it. Errors here are not caught and reach the Load handler.
        Dim ds As New DataSet
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("", cn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@idNominaMovimiento", idNominaMov)
                Using adp As New SqlDataAdapter(cmd)
                    For Each sp As String In {"SPNominaMovimientoPercepciones", "SPNominaMovimientoDeducciones", "SPNominaMovimientoIncapacidad"}
                        cmd.CommandText = sp
                        adp.Fill(ds, sp)
                    Next
                End Using
            End Using
        End Using
        ' The grids are cleared only after all three fills have returned, so a failed fill leaves
        ' the current rows in place.
        dgDetallePercepcion.RowCount = 0
        dgDetalleDeduccion.RowCount = 0
        dgDetalleIncapacidad.RowCount = 0
        For Each r As DataRow In ds.Tables("SPNominaMovimientoPercepciones").Rows
            ' The cell order here must match the grid's column order, the order
            ' btnAgregarPercepciones adds cells in, and the index loop from 1 to 18 in
            ' btnGuardar_Click.
            dgDetallePercepcion.Rows.Add(r("idNominaPercepcion"), r("TipoPercepcion"), r("ClavePercepcion"), r("ConceptoPercepcion"), r("ImporteGravadoPercepcion"), r("ImporteExentoPercepcion"),
                                         r("ObservacionesPercepcion"), r("ValorMercado"), r("PrecioAlOtorgarse"), r("TotalPagado"), r("NumAnosServicio"), r("UltimoSueldoMensOrd"),
                                         r("IngresoAcumulable"), r("IngresoNoAcumulable"), r("TotalUnaExhibicion"), r("TotalParcialidad"), r("MontoDiario"),
                                         r("IngresoAcumulablePension"), r("IngresoNoAcumulablePension"))
        Next
        For Each r As DataRow In ds.Tables("SPNominaMovimientoDeducciones").Rows
            ' As in the template loader, gravado and exento are merged into the single amount
            ' column, and the saved observations follow in the last cell.
            dgDetalleDeduccion.Rows.Add(r("idNominaDeduccion"), r("TipoDeduccion"), r("ClaveDeduccion"), r("ConceptoDeduccion"),
                                        Val(r("ImporteGravadoDeduccion")) + Val(r("ImporteExentoDeduccion")), r("ObservacionesDeduccion"))
        Next
        For Each r As DataRow In ds.Tables("SPNominaMovimientoIncapacidad").Rows
            dgDetalleIncapacidad.Rows.Add(r("idNominaIncapacidad"), r("TipoIncapacidad"), r("ConceptoIncapacidad"), r("DiasIncapacidad"), r("DescuentoIncapacidad"))
        Next
        ' A saved line in any of the three grids counts as having lines. Overtime rows play no
        ' part in this test.
        Return dgDetallePercepcion.RowCount + dgDetalleDeduccion.RowCount + dgDetalleIncapacidad.RowCount > 0
    End Function

    ''' <summary>
    ''' Totals of the receipt: perceptions (with the severance types 022, 023, 025 and the pension
    ''' types 039, 044 apart from wages), deductions with the income tax (type 002), disabilities,
    ''' overtime, the other payments saved for the receipt, and the net to pay in words.
    ''' </summary>
    Private Sub ActualizaTotal()
        ' Recomputes every total from the grids on each call. Example: a 1000 wage line and a 500
        ' line of type 022 give Percepciones 1500 and Separacion 500.
        Dim Percepciones, Separacion, Jubilacion, Deducciones, ISR, Incapacidad, HorasExtra As Double
        For Each fila As DataGridViewRow In dgDetallePercepcion.Rows
            Dim importe As Double = Val(fila.Cells("clImportePercepcionGravado").Value) + Val(fila.Cells("clImportePercepcionExento").Value)
            Percepciones += importe
            ' An empty or other type code matches no case, so that amount counts only toward
            ' wages.
            Select Case CStr(fila.Cells("clTipoPercepcion").Value)
                Case "022", "023", "025"
                    Separacion += importe
                Case "039", "044"
                    Jubilacion += importe
            End Select
        Next
        For Each fila As DataGridViewRow In dgDetalleDeduccion.Rows
            Deducciones += Val(fila.Cells("clImporteDeduccion").Value)
            ' Only type 002 feeds ISR. It is also included in Deducciones, so ISR is a part of the
            ' deduction total, not an extra amount.
            If CStr(fila.Cells("clTipoDeduccion").Value) = "002" Then ISR += Val(fila.Cells("clImporteDeduccion").Value)
        Next
        For Each fila As DataGridViewRow In dgDetalleIncapacidad.Rows
            Incapacidad += Val(fila.Cells("clImporteIncapacidad").Value)
        Next
        For Each fila As DataGridViewRow In dgDetalleHorasExtra.Rows
            HorasExtra += Val(fila.Cells("clImporteHorasExtra").Value)
        Next
        Dim OtroPago As Double = Monto(txtTotalOtroPago.Text)
        ' Example: 1500 of perceptions, 200 of deductions and 100 of other payments give a net of
        ' 1400. The incapacity and overtime totals appear only in their own boxes and do not enter
        ' the net here.
        Dim Neto As Double = Percepciones - Deducciones + OtroPago
        txtTotalPercepciones.Text = Format(Percepciones, "c")
        ' Wages are the perception total minus the two special groups: 1500 with 500 of type 022
        ' shows 1000.
        txtTotalSueldos.Text = Format(Percepciones - Separacion - Jubilacion, "c")
        txtTotalSeparacionIndemnizacion.Text = Format(Separacion, "c")
        txtTotalJubilacionPensionRetiro.Text = Format(Jubilacion, "c")
        txtTotalDeducciones.Text = Format(Deducciones, "c")
        txtTotalISR.Text = Format(ISR, "c")
        txtTotalIncapacidad.Text = Format(Incapacidad, "c")
        txtTotalHorasExtra.Text = Format(HorasExtra, "c")
        txtNetoCobrar.Text = Format(Neto, "c")
        Dim Numalet As New Numalet
        ' The mask and the separator set how the net is written out. The result is converted to
        ' upper case before it is shown.
        Numalet.MascaraSalidaDecimal = "00/100 M.N."
        Numalet.SeparadorDecimalSalida = "PESOS "
        lblCantidadLetras.Text = Numalet.ToCustomCardinal(Neto).ToUpper
    End Sub

    ''' <summary>
    ''' The amount in a total box, without the currency sign and group separators that Format "c" adds.
    ''' </summary>
    Private Function Monto(ByVal texto As String) As Double
        ' Keeps only digits, dots and minus signs before Val: "$1,500.00" becomes "1500.00", which
        ' gives 1500.
        Return Val(System.Text.RegularExpressions.Regex.Replace(texto, "[^0-9.\-]", ""))
    End Function

    Private Sub MostrarHorasExtras(ByVal Mostrar As Boolean)
        ' The overtime grid, its add button, its inputs and its four labels are switched together.
        For Each control As Control In New Control() {dgDetalleHorasExtra, btnAgregarHorasExtra, txtDiasHorasExtra, cbTipoHoras, txtHorasExtra, txtImporteHorasExtra, Label14, Label15, Label16, Label17}
            control.Visible = Mostrar
        Next
    End Sub

    Private Function fnDatosPercepcion(ByVal clave As String) As String()
        ' Column 2 falls back to the type key when the catalog row has no clave of its own.
        Return fnDatosCatalogo("SELECT idTipoPercepcion, ClaveTipoPercepcion, ISNULL(ClavePercepcion, ClaveTipoPercepcion), TipoPercepcion FROM NOMINA_TipoPercepcion WHERE ClaveTipoPercepcion = @Clave", clave)
    End Function

    Private Function fnDatosDeduccion(ByVal clave As String) As String()
        Return fnDatosCatalogo("SELECT idTipoDeduccion, ClaveTipoDeduccion, ISNULL(ClaveDeduccion, ClaveTipoDeduccion), TipoDeduccion FROM NOMINA_TipoDeduccion WHERE ClaveTipoDeduccion = @Clave", clave)
    End Function

    Private Function fnDatosIncapacidad(ByVal clave As String) As String()
        ' This query returns only three columns, so the name lands in slot 2. That is why the
        ' incapacity Leave handler reads element 2.
        Return fnDatosCatalogo("SELECT idTipoIncapacidad, ClaveTipoIncapacidad, TipoIncapacidad FROM NOMINA_TipoIncapacidad WHERE ClaveTipoIncapacidad = @Clave", clave)
    End Function

    ''' <summary>
    ''' The first catalog row whose key is clave, as text in slots 0 onwards; six empty slots when
    ''' there is none.
    ''' </summary>
    Private Function fnDatosCatalogo(ByVal consulta As String, ByVal clave As String) As String()
        ' Six slots cover the widest catalog query used here; the slots a query does not fill stay
        ' empty.
        Dim datosFila() As String = {"", "", "", "", "", ""}
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand(consulta, cn)
                ' The key is trimmed, so " 001 " and "001" look up the same row.
                cmd.Parameters.AddWithValue("@Clave", clave.Trim)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    ' If the key is repeated in the catalog, only the first row returned is used.
                    If dr.Read() Then
                        For i As Integer = 0 To dr.FieldCount - 1
                            ' NULL columns become empty strings, so callers can compare slots with
                            ' "" without checking for DBNull.
                            datosFila(i) = If(IsDBNull(dr(i)), "", CStr(dr(i)))
                        Next
                    End If
                End Using
            End Using
        End Using
        Return datosFila
    End Function

    Private Sub btnAgregarPercepciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarPercepciones.Click
        ' arrPercepciones(0) is filled only by the Leave lookup of the type box, so a type must
        ' have been looked up and found before a line can be added.
        If arrPercepciones(0) = "" OrElse txtTipoPercepcion.Text.Trim = "" Then
            datos.ShowErrorMessage("Capture un tipo de percepción válido.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' Val reads only leading numeric text, so "abc" counts as 0 and is rejected, while a 0
        ' gravado amount with a 100 exento amount passes.
        If Val(txtImporteGravadoPercepcion.Text) + Val(txtImporteExentoPercepcion.Text) <= 0 Then
            datos.ShowErrorMessage("Capture el importe de la percepción.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' The cells are added by position: id, type, clave, name, gravado, exento, an empty note,
        ' then the optional amounts. This order must stay in step with BuscarDetallesRecibo and
        ' the save loop.
        dgDetallePercepcion.Rows.Add(arrPercepciones(0), txtTipoPercepcion.Text.Trim, txtClavePercepcion.Text.Trim, arrPercepciones(3),
                                     Val(txtImporteGravadoPercepcion.Text), Val(txtImporteExentoPercepcion.Text), "",
                                     Val(txtValorMercado.Text), Val(txtPrecioAlOtorgarse.Text), Val(txtTotalPagado.Text), Val(txtNumAnosServicios.Text),
                                     Val(txtUltimoSueldoMensOrd.Text), Val(txtIngresoAcumulable.Text), Val(txtIngresoNoAcumulable.Text),
                                     Val(txtTotalUnaExhibicion.Text), Val(txtTotalParcialidad.Text), Val(txtMontoDiario.Text),
                                     Val(txtIngresoAcumulablePension.Text), Val(txtIngresoNoAcumulablePension.Text))
        ' Adding a type 019 line shows the overtime section even when no overtime rows were
        ' loaded.
        If txtTipoPercepcion.Text.Trim = "019" Then MostrarHorasExtras(True)
        For Each caja As TextBox In New TextBox() {txtTipoPercepcion, txtClavePercepcion, txtImporteGravadoPercepcion, txtImporteExentoPercepcion, txtValorMercado, txtPrecioAlOtorgarse,
                                                   txtTotalPagado, txtNumAnosServicios, txtUltimoSueldoMensOrd, txtIngresoAcumulable, txtIngresoNoAcumulable,
                                                   txtTotalUnaExhibicion, txtTotalParcialidad, txtMontoDiario, txtIngresoAcumulablePension, txtIngresoNoAcumulablePension}
            caja.Text = ""
        Next
        ' Clearing the lookup means the next line needs a fresh type lookup before the add check
        ' passes.
        arrPercepciones = New String() {"", "", "", "", "", ""}
        ActualizaTotal()
        txtTipoPercepcion.Focus()
    End Sub

    Private Sub btnAgregarDeducciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarDeducciones.Click
        ' Follows the same rules as percepciones: a looked-up type and a positive amount are
        ' required.
        If arrDeducciones(0) = "" OrElse txtTipoDeduccion.Text.Trim = "" Then
            datos.ShowErrorMessage("Capture un tipo de deducción válido.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If Val(txtImporteDeduccion.Text) <= 0 Then
            datos.ShowErrorMessage("Capture el importe de la deducción.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' Deductions take a single amount and start with an empty observations cell.
        dgDetalleDeduccion.Rows.Add(arrDeducciones(0), txtTipoDeduccion.Text.Trim, txtClaveDeduccion.Text.Trim, arrDeducciones(3), Val(txtImporteDeduccion.Text), "")
        txtTipoDeduccion.Text = ""
        txtClaveDeduccion.Text = ""
        txtImporteDeduccion.Text = ""
        arrDeducciones = New String() {"", "", "", "", "", ""}
        ActualizaTotal()
        txtTipoDeduccion.Focus()
    End Sub

    Private Sub btnAgregarIncapacidad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarIncapacidad.Click
        ' Requires a found incapacity type and more than 0 days. The amount is not checked, so it
        ' may be 0.
        If arrIncapacidad(0) = "" OrElse Val(txtDiasIncapacidad.Text) <= 0 Then
            datos.ShowErrorMessage("Capture el tipo y los días de incapacidad.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' CInt rounds the days, taking halves to the even number: 2.5 becomes 2 and 3.5 becomes 4.
        ' The concept is the catalog name from slot 2.
        dgDetalleIncapacidad.Rows.Add(arrIncapacidad(0), txtTipoIncapacidad.Text.Trim, arrIncapacidad(2), CInt(Val(txtDiasIncapacidad.Text)), Val(txtImporteIncapacidad.Text))
        txtTipoIncapacidad.Text = ""
        txtDiasIncapacidad.Text = ""
        txtImporteIncapacidad.Text = ""
        arrIncapacidad = New String() {"", "", "", "", "", ""}
        ActualizaTotal()
    End Sub

    Private Sub btnAgregarHorasExtra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarHorasExtra.Click
        ' All three values must be positive; Val turns text it cannot read into 0, so such text is
        ' rejected.
        If Val(txtDiasHorasExtra.Text) <= 0 OrElse Val(txtHorasExtra.Text) <= 0 OrElse Val(txtImporteHorasExtra.Text) <= 0 Then
            datos.ShowErrorMessage("Capture días, horas e importe de las horas extra.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' Days and hours are rounded with CInt, like the incapacity days; the amount keeps its
        ' decimals.
        dgDetalleHorasExtra.Rows.Add(CInt(Val(txtDiasHorasExtra.Text)), cbTipoHoras.Text, CInt(Val(txtHorasExtra.Text)), Val(txtImporteHorasExtra.Text))
        txtDiasHorasExtra.Text = ""
        txtHorasExtra.Text = ""
        txtImporteHorasExtra.Text = ""
        ActualizaTotal()
    End Sub

    ''' <summary>
    ''' The delete button column of each grid removes that line.
    ''' </summary>
    Private Sub dgDetalle_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgDetallePercepcion.CellContentClick, dgDetalleDeduccion.CellContentClick, dgDetalleIncapacidad.CellContentClick, dgDetalleHorasExtra.CellContentClick
        Dim grid As DataGridView = CType(sender, DataGridView)
        ' A click in any button column of the four grids deletes that row; other columns only pass
        ' through.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso TypeOf grid.Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then
            grid.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        End If
    End Sub

    Private Sub Grid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgDetallePercepcion.MouseDown, dgDetalleDeduccion.MouseDown
        ' HitTest reports -1 as RowIndex when the point is not over a row, such as the header or
        ' the empty area below the rows.
        rowIndexFromMouseDown = CType(sender, DataGridView).HitTest(e.X, e.Y).RowIndex
        If rowIndexFromMouseDown <> -1 Then
            Dim dragSize As Size = SystemInformation.DragSize
            ' The rectangle is centred on the press. With a 4 by 4 DragSize at (100, 50), it spans
            ' from (98, 48) with a size of 4 by 4.
            dragBoxFromMouseDown = New Rectangle(New Point(e.X - (dragSize.Width \ 2), e.Y - (dragSize.Height \ 2)), dragSize)
        Else
            dragBoxFromMouseDown = Rectangle.Empty
        End If
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Replaces the receipt's lines with those on screen and stores its totals, net and seniority
    ''' (weeks from the start of the employment to the end of the period) in one transaction.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' A non-empty UUID marks the receipt as stamped, and no change is written.
        If txtUUID.Text.Trim <> "" Then
            datos.ShowErrorMessage("Recibo ya está timbrado. No se puede editar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If dgDetallePercepcion.RowCount = 0 Then
            datos.ShowErrorMessage("Debe agregar al menos una percepción.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        ' Recalculates first, because the UPDATE below reads its totals back from the total boxes
        ' rather than from the grids.
        ActualizaTotal()
        Dim Antiguedad As String = ""
        If Not IsDBNull(FechaInicioRelLaboral) AndAlso FechaInicioRelLaboral IsNot Nothing AndAlso IsDate(FechaFinalPago) Then
            ' Whole weeks, floored at 0. From 1 January to 1 March 2020 is 60 days, and 60 \ 7 =
            ' 8, giving "P8W". A start date after the end date gives "P0W".
            Antiguedad = "P" & Math.Max(0, DateDiff(DateInterval.Day, CDate(FechaInicioRelLaboral), CDate(FechaFinalPago)) \ 7) & "W"
        End If
        ' Turns a currency-formatted total box back into a Decimal for the parameters.
        Dim Importe = Function(caja As TextBox) CDec(Monto(caja.Text))

        Using cn As New SqlConnection(StringConection)
            ' Open runs before the transaction and outside the Try, so a failure to connect leaves
            ' this handler without any message from it.
            cn.Open()
            Dim tran As SqlTransaction = cn.BeginTransaction
            Try
                Using cmd As SqlCommand = cn.CreateCommand
                    cmd.Transaction = tran
                    cmd.Parameters.AddWithValue("@id", ld_idReciboNomina)
                    ' Every detail row of the receipt is deleted and then rewritten from the
                    ' grids. The @id added above is the only parameter these DELETE statements
                    ' use.
                    For Each tabla As String In {"NOMINA_MovimientosPercepciones", "NOMINA_MovimientosDeducciones", "NOMINA_MovimientosIncapacidad", "NOMINA_MovimientosHorasExtras"}
                        cmd.CommandText = "DELETE FROM " & tabla & " WHERE idNominaMovimiento = @id"
                        cmd.ExecuteNonQuery()
                    Next

                    cmd.CommandText = "INSERT INTO NOMINA_MovimientosPercepciones (idNominaMovimiento, TipoPercepcion, ClavePercepcion, ConceptoPercepcion, ImporteGravadoPercepcion, ImporteExentoPercepcion, " &
                                      "ObservacionesPercepcion, ValorMercado, PrecioAlOtorgarse, TotalPagado, NumAnosServicio, UltimoSueldoMensOrd, IngresoAcumulable, IngresoNoAcumulable, " &
                                      "TotalUnaExhibicion, TotalParcialidad, MontoDiario, IngresoAcumulablePension, IngresoNoAcumulablePension) VALUES (@id, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18)"
                    For Each fila As DataGridViewRow In dgDetallePercepcion.Rows
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@id", ld_idReciboNomina)
                        ' Cell c fills parameter @pc, so cells 1 to 18 map to the INSERT's columns
                        ' in order. Cell 0, the line id, is not stored.
                        For c As Integer = 1 To 18
                            Dim valor As Object = fila.Cells(c).Value
                            ' Cells 1, 2, 3 and 6 (type, clave, concept, note) are saved as text,
                            ' with an empty string when the cell has no value. All the others are
                            ' saved as Decimal.
                            If c >= 4 AndAlso c <> 6 Then valor = CDec(Val(valor)) Else valor = If(valor Is Nothing OrElse IsDBNull(valor), "", CStr(valor))
                            cmd.Parameters.AddWithValue("@p" & c, valor)
                        Next
                        cmd.ExecuteNonQuery()
                    Next

                    cmd.CommandText = "INSERT INTO NOMINA_MovimientosDeducciones (idNominaMovimiento, TipoDeduccion, ClaveDeduccion, ConceptoDeduccion, ImporteGravadoDeduccion, ImporteExentoDeduccion, ObservacionesDeduccion) " &
                                      "VALUES (@id, @Tipo, @Clave, @Concepto, @Importe, 0, @Observaciones)"
                    For Each fila As DataGridViewRow In dgDetalleDeduccion.Rows
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@id", ld_idReciboNomina)
                        cmd.Parameters.AddWithValue("@Tipo", CStr(fila.Cells("clTipoDeduccion").Value))
                        cmd.Parameters.AddWithValue("@Clave", CStr(fila.Cells("clClaveDeduccion").Value))
                        cmd.Parameters.AddWithValue("@Concepto", CStr(fila.Cells("clConceptoDeduccion").Value))
                        cmd.Parameters.AddWithValue("@Importe", CDec(Val(fila.Cells("clImporteDeduccion").Value)))
                        ' A missing observation is saved as an empty string instead of NULL.
                        cmd.Parameters.AddWithValue("@Observaciones", If(fila.Cells("clObservacionesDeduccion").Value, "").ToString)
                        cmd.ExecuteNonQuery()
                    Next

                    cmd.CommandText = "INSERT INTO NOMINA_MovimientosIncapacidad (idNominaMovimiento, TipoIncapacidad, ConceptoIncapacidad, DiasIncapacidad, DescuentoIncapacidad) " &
                                      "VALUES (@id, @Tipo, @Concepto, @Dias, @Importe)"
                    For Each fila As DataGridViewRow In dgDetalleIncapacidad.Rows
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@id", ld_idReciboNomina)
                        cmd.Parameters.AddWithValue("@Tipo", CStr(fila.Cells("clTipoIncapacidad").Value))
                        cmd.Parameters.AddWithValue("@Concepto", CStr(fila.Cells("clConceptoIncapacidad").Value))
                        cmd.Parameters.AddWithValue("@Dias", CInt(Val(fila.Cells("clDiasIncapacidad").Value)))
                        cmd.Parameters.AddWithValue("@Importe", CDec(Val(fila.Cells("clImporteIncapacidad").Value)))
                        cmd.ExecuteNonQuery()
                    Next

                    cmd.CommandText = "INSERT INTO NOMINA_MovimientosHorasExtras (idNominaMovimiento, Dias, TipoHoras, HorasExtra, ImportePagadoHorasExtra) " &
                                      "VALUES (@id, @Dias, @Tipo, @Horas, @Importe)"
                    For Each fila As DataGridViewRow In dgDetalleHorasExtra.Rows
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@id", ld_idReciboNomina)
                        cmd.Parameters.AddWithValue("@Dias", CInt(Val(fila.Cells("clDiasHorasExtra").Value)))
                        cmd.Parameters.AddWithValue("@Tipo", CStr(fila.Cells("clTipoHorasExtra").Value))
                        cmd.Parameters.AddWithValue("@Horas", CInt(Val(fila.Cells("clHorasExtra").Value)))
                        cmd.Parameters.AddWithValue("@Importe", CDec(Val(fila.Cells("clImporteHorasExtra").Value)))
                        cmd.ExecuteNonQuery()
                    Next

                    ' Clears the parameters left by the last detail insert, so @id is added again
                    ' below.
                    cmd.Parameters.Clear()
                    cmd.CommandText = "UPDATE NOMINA_Movimientos SET TotalPercepciones = @TotalPercepciones, TotalDeducciones = @TotalDeducciones, TotalOtroPago = @TotalOtroPago, " &
                                      "TotalSueldos = @TotalSueldos, ISR = @ISR, TotalIncapacidad = @TotalIncapacidad, TotalHorasExtra = @TotalHorasExtra, " &
                                      "TotalSeparacionIndemnizacion = @TotalSeparacion, TotalJubilacionPensionRetiro = @TotalJubilacion, NETO = @Neto, " &
                                      "TipoRelacion = @TipoRelacion, Antiguedad = @Antiguedad WHERE idNominaMovimiento = @id"
                    cmd.Parameters.AddWithValue("@TotalPercepciones", Importe(txtTotalPercepciones))
                    cmd.Parameters.AddWithValue("@TotalDeducciones", Importe(txtTotalDeducciones))
                    cmd.Parameters.AddWithValue("@TotalOtroPago", Importe(txtTotalOtroPago))
                    cmd.Parameters.AddWithValue("@TotalSueldos", Importe(txtTotalSueldos))
                    cmd.Parameters.AddWithValue("@ISR", Importe(txtTotalISR))
                    cmd.Parameters.AddWithValue("@TotalIncapacidad", Importe(txtTotalIncapacidad))
                    cmd.Parameters.AddWithValue("@TotalHorasExtra", Importe(txtTotalHorasExtra))
                    cmd.Parameters.AddWithValue("@TotalSeparacion", Importe(txtTotalSeparacionIndemnizacion))
                    cmd.Parameters.AddWithValue("@TotalJubilacion", Importe(txtTotalJubilacionPensionRetiro))
                    cmd.Parameters.AddWithValue("@Neto", Importe(txtNetoCobrar))
                    ' A blank relation type is stored as "0".
                    cmd.Parameters.AddWithValue("@TipoRelacion", If(txtTipoRelacion.Text.Trim = "", "0", txtTipoRelacion.Text.Trim))
                    cmd.Parameters.AddWithValue("@Antiguedad", Antiguedad)
                    cmd.Parameters.AddWithValue("@id", ld_idReciboNomina)
                    cmd.ExecuteNonQuery()
                End Using
                tran.Commit()
                datos.ShowMessage("Información guardada correctamente.", DatosEmpresa.Nombre)
            Catch ex As Exception
                ' Rolls back the deletes as well as the inserts, so the receipt keeps its previous
                ' lines and totals.
                tran.Rollback()
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

#End Region

End Class
