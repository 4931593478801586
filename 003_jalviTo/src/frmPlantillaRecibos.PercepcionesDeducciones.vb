' Provides the perception, deduction and other-payment panels of the receipt template form. In
' each panel a type is looked up by key, either typed in (Enter or leaving the box) or picked from
' a pop-up list that filters as the user types, and then added as a line to a detail grid. Each
' panel keeps its current lookup in a six-slot string array (arrPercepciones, arrDeducciones,
' arrOtroPago); the add button copies it into the grid and the clear routine empties it. Saving
' writes the header and rebuilds all three detail tables from the grids in one transaction: it
' inserts when no id is on screen and updates otherwise. Loading fills the grids by template id.
' Adding, removing, editing and loading lines each end with ActualizaTotal.
Imports ClassDatos.datos
Imports System.Data.SqlClient
Imports System.Text

Partial Public Class frmPlantillaRecibos
    Inherits Telerik.WinControls.UI.ShapedForm

#Region "Percepciones"

#Region "Eventos"

    ''' <summary>
    ''' Entering the amount or key boxes hides the perception suggestion list, so it no longer
    ''' covers them once the type has been chosen.
    ''' </summary>
    Private Sub txtImportePercepcion_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles txtImporteGravadoPercepcion.Enter _
        , txtImporteExentoPercepcion.Enter, txtClavePercepcion.Enter

        dgTipoPercepcion.Visible = False

    End Sub

    ''' <summary>
    ''' Each change of text reruns the search, so the list follows every keystroke; an empty box
    ''' only hides the list.
    ''' </summary>
    Private Sub txtTipoPercepcion_TextChanged(sender As Object, e As EventArgs) Handles txtTipoPercepcion.TextChanged

        If txtTipoPercepcion.Text.Length > 0 Then
            dgTipoPercepcion.Visible = True
            BuscarPercepciones()
        Else
            dgTipoPercepcion.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Picking a row copies its type key into the type box and looks the type up again. For a
    ''' header click (RowIndex -1) no lookup runs, and the boxes are refilled from whatever
    ''' arrPercepciones already held. Focus then moves to the taxable amount.
    ''' </summary>
    Private Sub dgTipoPercepcion_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTipoPercepcion.CellContentClick

        Dim id As Integer = e.RowIndex

        Dim ClaveTipoPercepcion As String = ""
        If id >= 0 Then
            ' sender is used late-bound here, and the cell is read by column name, so the list
            ' must have a ClaveTipoPercepcion column.
            ClaveTipoPercepcion = sender.Rows(id).Cells("ClaveTipoPercepcion").Value
            txtTipoPercepcion.Text = ClaveTipoPercepcion
            arrPercepciones = fnDatosPercepcion(ClaveTipoPercepcion)
        End If
        txtClavePercepcion.Text = arrPercepciones(2)
        lblTipoPercepcion.Text = arrPercepciones(3)
        txtImporteGravadoPercepcion.Focus()


    End Sub

    ''' <summary>
    ''' Selecting the first row when the list gets focus means Enter or leaving always has a row to
    ''' take.
    ''' </summary>
    Private Sub dgTipoPercepcion_Enter(sender As Object, e As EventArgs) Handles dgTipoPercepcion.Enter

        If dgTipoPercepcion.RowCount > 0 Then
            dgTipoPercepcion.Rows.Item(0).Selected = True
            dgTipoPercepcion.CurrentCell = dgTipoPercepcion.Rows(0).Cells(1)
        End If

    End Sub

    ''' <summary>
    ''' Enter is only marked handled on key down; the move to the amount box happens in KeyUp, and
    ''' that move fires Leave.
    ''' </summary>
    Private Sub dgTipoPercepcion_KeyDown(sender As Object, e As KeyEventArgs) Handles dgTipoPercepcion.KeyDown

        If e.KeyCode = Keys.Enter Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Leaving the list takes the row of the first selected cell as the chosen type. With no
    ''' selection, arrPercepciones keeps its earlier lookup and the boxes are refilled from it. The
    ''' list is hidden in every case.
    ''' </summary>
    Private Sub dgTipoPercepcion_Leave(sender As Object, e As EventArgs) Handles dgTipoPercepcion.Leave

        If dgTipoPercepcion.RowCount > 0 Then
            If dgTipoPercepcion.SelectedCells.Count > 0 Then
                Dim Idx As Integer = dgTipoPercepcion.SelectedCells(0).RowIndex

                If Idx >= 0 Then
                    txtTipoPercepcion.Text = sender.Rows(Idx).Cells("ClaveTipoPercepcion").Value
                    arrPercepciones = fnDatosPercepcion(txtTipoPercepcion.Text)
                End If
            End If
        End If
        txtClavePercepcion.Text = arrPercepciones(2)
        lblTipoPercepcion.Text = arrPercepciones(3)
        dgTipoPercepcion.Visible = False

    End Sub

    Private Sub dgTipoPercepcion_KeyUp(sender As Object, e As KeyEventArgs) Handles dgTipoPercepcion.KeyUp

        If e.KeyCode = Keys.Enter Then
            txtImporteGravadoPercepcion.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only the key length is checked: fewer than three characters blocks the add. Values go into
    ''' the new line by position: lookup slots 0 and 1, the typed key, slot 3, then both amount
    ''' texts exactly as typed. FormatoImporte normalizes the amounts only at save time.
    ''' </summary>
    Private Sub btnAgregarPercepciones_Click(sender As Object, e As EventArgs) Handles btnAgregarPercepciones.Click

        If txtClavePercepcion.Text.Length < 3 Then
            ShowErrorMessage("La clave debe ser de 3 a 15 caracteres.", DatosEmpresa.Nombre)
            txtClavePercepcion.Focus()
        Else
            ' Todo correcto agregamos el detalle de la percepcion
            'arrPercepciones (arreglo del detalle de la percepcion),importegrabado,importeexento
            dgDetallePercepcion.Rows.Add(arrPercepciones(0), arrPercepciones(1), txtClavePercepcion.Text, arrPercepciones(3), txtImporteGravadoPercepcion.Text, txtImporteExentoPercepcion.Text)
            ActualizaTotal()
            ' Clearing also empties arrPercepciones and the key box, so a second click without a
            ' new lookup is stopped by the key length check.
            LimpiaCamposPercepciones()
            txtTipoPercepcion.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Resets both amounts to "0", which FormatoImporte can parse; an empty text would make it
    ''' throw. The loop blanks six lookup slots, so arrPercepciones must hold at least six elements.
    ''' </summary>
    Private Sub LimpiaCamposPercepciones()
        txtTipoPercepcion.Text = ""
        lblTipoPercepcion.Text = ""
        txtImporteGravadoPercepcion.Text = "0"
        txtImporteExentoPercepcion.Text = "0"
        txtClavePercepcion.Text = ""
        For i As Integer = 0 To 5
            arrPercepciones(i) = ""
        Next
    End Sub

#End Region

#End Region


#Region "Guardado"

    ''' <summary>
    ''' A header is valid when the name is not empty; a name of only spaces still passes.
    ''' </summary>
    Private Function ValidaCamposEncabezado() As Boolean
        If txtNombrePlantilla.Text = "" Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Cursor.Current = Cursors.WaitCursor

        ' Saving needs a name and at least one perception line; deduction and other-payment grids
        ' may be empty.
        Dim EsCorrecto As Boolean = ValidaCamposEncabezado() And dgDetallePercepcion.RowCount > 0
        If EsCorrecto Then

            ' Totals are recomputed before anything is written.
            ActualizaTotal()

            ' An empty id means the template was never saved or was cleared, so it is inserted;
            ' otherwise the existing template is updated by its id.
            If txtidPlantillaRecibo.Text = "" Then
                'guardar plantilla
                If GuardarPlantillaRecibo() Then
                    ShowMessage("Plantilla guardada correctamente. ", DatosEmpresa.Nombre)
                Else
                    ShowErrorMessage("Error al guardar la plantilla.", DatosEmpresa.Nombre)
                End If

            Else
                If ModificarPlantillaRecibo() Then
                    ShowMessage("Plantilla modificada correctamente. ", DatosEmpresa.Nombre)
                Else
                    ShowErrorMessage("Error al modificar la plantilla.", DatosEmpresa.Nombre)
                End If
            End If

        Else
            ShowErrorMessage("Información incompleta en los datos del recibo.", DatosEmpresa.Nombre)
        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Replaces a saved template in one transaction. It renames the header, deletes every detail
    ''' line of all three kinds, then inserts the lines now in the grids. Any failure rolls
    ''' everything back, keeping the old lines, shows the error text and returns False. This
    ''' includes an id text that is not a number and an amount FormatoImporte cannot parse.
    ''' </summary>
    Private Function ModificarPlantillaRecibo() As Boolean
        Dim EsOK As Boolean = False

        Using conn As New SqlConnection(StringConection)
            conn.Open()
            Using cmd As SqlCommand = conn.CreateCommand
                Dim strsql As String = ""
                Dim strsqlDed As String = ""
                Dim strsqlOtro As String = ""
                Dim sql As String = ""
                Dim SentVarios, SentVariosDed, SentVariosOtro As ArrayList

                Dim Transaccion As SqlTransaction

                Transaccion = conn.BeginTransaction()
                cmd.Connection = conn
                cmd.Transaction = Transaccion


                Try
                '--ENCABEZADO
                cmd.CommandType = CommandType.Text

                sql = "Update NOMINA_PlantillaRecibos Set NombrePlantilla=@NombrePlantilla Where idPlantillaRecibo= @idPlantillaRecibo"

                cmd.CommandText = sql.ToString
                cmd.Parameters.AddWithValue("@NombrePlantilla", txtNombrePlantilla.Text)
                cmd.Parameters.AddWithValue("@idPlantillaRecibo", txtidPlantillaRecibo.Text)
                cmd.ExecuteNonQuery()

                'si vienen datos, se borra el detalle y se vuelve a insertar
                cmd.CommandType = CommandType.Text
                ' These deletes use @idPlantillaRecibo, which stays in cmd.Parameters from the
                ' update above; the parameters added under other names are not referenced by these
                ' statements.
                sql = "Delete from NOMINA_PlantillaReciboDeduccion Where idPlantillaRecibo= @idPlantillaRecibo"
                cmd.CommandText = sql.ToString
                cmd.Parameters.AddWithValue("@idPlantillaRec", txtidPlantillaRecibo.Text)
                cmd.ExecuteNonQuery()

                sql = "Delete from NOMINA_PlantillaReciboPercepcion Where idPlantillaRecibo= @idPlantillaRecibo"
                cmd.CommandText = sql.ToString
                cmd.Parameters.AddWithValue("@idPlantilla", txtidPlantillaRecibo.Text)
                cmd.ExecuteNonQuery()

                sql = "Delete from NOMINA_PlantillaReciboOtroPago Where idPlantillaRecibo= @idPlantillaRecibo"
                cmd.CommandText = sql.ToString
                cmd.Parameters.AddWithValue("@idPlantillaOtro", txtidPlantillaRecibo.Text)
                cmd.ExecuteNonQuery()




                    ''--DETALLE PERCEPCION
                    SentVarios = GuardarDetallePercepciones(txtidPlantillaRecibo.Text)
                    '--DETALLE DEDUCCION
                    SentVariosDed = GuardarDetalleDeducciones(txtidPlantillaRecibo.Text)
                    '--DETALLE OTROS PAgosS
                    SentVariosOtro = GuardarDetalleOtroPago(txtidPlantillaRecibo.Text)

                    ' All INSERT texts are built before any runs, and they carry no parameters of
                    ' their own. They run perceptions first, then deductions, then other payments,
                    ' after the deletes and inside the same transaction.
                    For Each obj As Object In SentVarios
                        strsql = obj.ToString
                        cmd.CommandText = strsql.ToString
                        cmd.ExecuteNonQuery()
                    Next

                    For Each obj As Object In SentVariosDed
                        strsqlDed = obj.ToString
                        cmd.CommandText = strsqlDed.ToString
                        cmd.ExecuteNonQuery()
                    Next

                    For Each obj As Object In SentVariosOtro
                        strsqlOtro = obj.ToString
                        cmd.CommandText = strsqlOtro.ToString
                        cmd.ExecuteNonQuery()
                    Next


                    ' Commit is reached only when every update, delete and insert succeeded.
                    Transaccion.Commit()

                    EsOK = True
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    Transaccion.Rollback()
                    EsOK = False
                Finally
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                End Try
            End Using
        End Using

        Return EsOK
    End Function

    ''' <summary>
    ''' Turns an amount text into a numeric SQL literal. Commas and "$" are dropped and the rest is
    ''' parsed with invariant culture, so "." is the decimal point and exponents are allowed.
    ''' Example: "$1,234.50" gives "1234.50", "1e3" gives "1000" and "-5" gives "-5". An empty or
    ''' non-numeric text throws FormatException, which the save methods catch and roll back.
    ''' </summary>
    Private Function FormatoImporte(ByVal valor As String) As String
        Return Decimal.Parse(valor.Replace(",", "").Replace("$", ""), Globalization.NumberStyles.Number Or Globalization.NumberStyles.AllowExponent, Globalization.CultureInfo.InvariantCulture).ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    '---DETALLE DE PERCEPCIONES
    Private Function GuardarDetallePercepciones(ByVal idPlantilla As Integer) As ArrayList
        ' Builds one INSERT text per perception line without running it; the caller runs the texts
        ' inside its transaction. Text values are placed in single quotes with each ' doubled, so
        ' a concept such as Día 'extra' becomes 'Día ''extra'''. Amounts go in unquoted after
        ' FormatoImporte.
        Dim str As String = ""
        Dim arraySent As New ArrayList
        ''--DETALLE PERCEPCION
        For r As Integer = 0 To dgDetallePercepcion.Rows.Count - 1

            Dim TipoPercepcion, ClavePercepcion, ConceptoPercepcion, ImporteGravadoPercepcion, ImporteExentoPercepcion As String

            ' Cells are read by column name, so these grid column names must match. The line id
            ' column is not read; a reloaded line is inserted again as new.
            TipoPercepcion = dgDetallePercepcion.Rows(r).Cells("clTipoPercepcion").Value
            ClavePercepcion = dgDetallePercepcion.Rows(r).Cells("clClavePercepcion").Value
            ConceptoPercepcion = dgDetallePercepcion.Rows(r).Cells("clConceptoPercepcion").Value
            ImporteGravadoPercepcion = dgDetallePercepcion.Rows(r).Cells("clImportePercepcionGravado").Value
            ImporteExentoPercepcion = dgDetallePercepcion.Rows(r).Cells("clImportePercepcionExento").Value

            str = "INSERT INTO NOMINA_PlantillaReciboPercepcion (idPlantillaRecibo,TipoPercepcion,ClavePercepcion,ConceptoPercepcion,ImporteGravadoPercepcion,ImporteExentoPercepcion) " & _
                          "VALUES (" & idPlantilla & ",'" & Replace(TipoPercepcion, "'", "''") & "','" & Replace(ClavePercepcion, "'", "''") & "','" & Replace(ConceptoPercepcion, "'", "''") & "'," & _
                          FormatoImporte(ImporteGravadoPercepcion) & "," & FormatoImporte(ImporteExentoPercepcion) & ");"
            arraySent.Add(str)

        Next

        Return arraySent
    End Function

    ''' <summary>
    ''' Same construction as GuardarDetallePercepciones, applied to the deduction grid and
    ''' NOMINA_PlantillaReciboDeduccion.
    ''' </summary>
    Private Function GuardarDetalleDeducciones(ByVal idPlantilla As Integer) As ArrayList
        Dim str As String = ""
        Dim arraySent As New ArrayList
        '--DETALLE DEDUCCION
        For r As Integer = 0 To dgDetalleDeduccion.Rows.Count - 1

            Dim TipoDeduccion, ClaveDeduccion, ConceptoDeduccion, ImporteGravadoDeduccion, ImporteExentoDeduccion As String

            TipoDeduccion = dgDetalleDeduccion.Rows(r).Cells("clTipoDeduccion").Value
            ClaveDeduccion = dgDetalleDeduccion.Rows(r).Cells("clClaveDeduccion").Value
            ConceptoDeduccion = dgDetalleDeduccion.Rows(r).Cells("clConceptoDeduccion").Value
            ImporteGravadoDeduccion = dgDetalleDeduccion.Rows(r).Cells("clImporteDeduccionGravado").Value
            ImporteExentoDeduccion = dgDetalleDeduccion.Rows(r).Cells("clImporteDeduccionExento").Value


            str = "INSERT INTO NOMINA_PlantillaReciboDeduccion (idPlantillaRecibo,TipoDeduccion,ClaveDeduccion,ConceptoDeduccion,ImporteGravadoDeduccion,ImporteExentoDeduccion) " & _
                                 "VALUES (" & idPlantilla & ",'" & Replace(TipoDeduccion, "'", "''") & "','" & Replace(ClaveDeduccion, "'", "''") & "','" & Replace(ConceptoDeduccion, "'", "''") & "'," & _
                                 FormatoImporte(ImporteGravadoDeduccion) & "," & FormatoImporte(ImporteExentoDeduccion) & ");"
            arraySent.Add(str)

        Next

        Return arraySent
    End Function


    ''' <summary>
    ''' Builds other-payment INSERTs from five grid cells; SaldoAFavor, Anno and RemanenteSalFav are
    ''' written as 0. All five numbers pass through FormatoImporte, so "0" stays "0".
    ''' SubsidioCausado is read for every line, whether or not its type showed the subsidy box.
    ''' </summary>
    Private Function GuardarDetalleOtroPago(ByVal idPlantilla As Integer) As ArrayList
        Dim str As String = ""
        Dim arraySent As New ArrayList

        For r As Integer = 0 To dgDetalleOtroPago.Rows.Count - 1

            Dim TipoOtroPago, ClaveOtroPago, ConceptoOtroPago, ImporteOtroPago, SubsidioCausado, SaldoAFavor, Anno, RemanenteSalFav As String

            TipoOtroPago = dgDetalleOtroPago.Rows(r).Cells("clTipoOtroPago").Value
            ClaveOtroPago = dgDetalleOtroPago.Rows(r).Cells("clClaveOtroPago").Value
            ConceptoOtroPago = dgDetalleOtroPago.Rows(r).Cells("clConceptoOtroPago").Value
            ImporteOtroPago = dgDetalleOtroPago.Rows(r).Cells("clImporteOtroPago").Value
            SubsidioCausado = dgDetalleOtroPago.Rows(r).Cells("clSubsidioCausado").Value

            'estos 3 se guardan en ceros. Pues no se llenan
            SaldoAFavor = "0"
            Anno = "0"
            RemanenteSalFav = "0"


            str = "INSERT INTO NOMINA_PlantillaReciboOtroPago (idPlantillaRecibo,TipoOtroPago,ClaveOtroPago " & _
                                     ",ConceptoOtroPago,ImporteOtroPago,SubsidioCausado " & _
                                     ",SaldoAFavor ,Anno ,RemanenteSalFav) " & _
                                " VALUES (" & idPlantilla & ",'" & Replace(TipoOtroPago, "'", "''") & "','" & Replace(ClaveOtroPago, "'", "''") & "','" & Replace(ConceptoOtroPago, "'", "''") & "'," & _
                                FormatoImporte(ImporteOtroPago) & "," & FormatoImporte(SubsidioCausado) & "," & _
                                 FormatoImporte(SaldoAFavor) & "," & FormatoImporte(Anno) & "," & _
                                 FormatoImporte(RemanenteSalFav) & ");"

            arraySent.Add(str)
        Next

        Return arraySent
    End Function

    ''' <summary>
    ''' Inserts a new template. SPInsertPlantillaRecibos gets the company id and name and returns
    ''' the new id in an output parameter. That id is shown on screen and used as idPlantillaRecibo
    ''' for every detail INSERT, all in one transaction with the header.
    ''' </summary>
    Public Function GuardarPlantillaRecibo() As Boolean
        Dim EsOK As Boolean = False

        Dim idPlantillaRec As Integer = 0
        Using conn As New SqlConnection(StringConection)
            conn.Open()
            Using cmd As SqlCommand = conn.CreateCommand
                Dim strsql As String = ""
                Dim strsqlDed As String = ""
                Dim strsqlOtro As String = ""
                Dim Transaccion As SqlTransaction
                Dim SentVarios, SentVariosDed, SentVariosOtro As ArrayList

                Transaccion = conn.BeginTransaction()
                cmd.Connection = conn
                cmd.Transaction = Transaccion

                Try

                    Dim cm As SqlCommand = cmd
                    With cm
                        .CommandType = CommandType.StoredProcedure
                        ' A CommandTimeout of 0 lets the procedure run without a time limit.
                        .CommandTimeout = 0
                        .CommandText = "SPInsertPlantillaRecibos"
                        .Parameters.AddWithValue("@idEmpresa", DatosEmpresa.idEmpresa)
                        .Parameters.AddWithValue("@NombrePlantilla", txtNombrePlantilla.Text)

                        Dim p As New SqlClient.SqlParameter("@idPlantillaRecibo", SqlDbType.Int)
                        p.Direction = ParameterDirection.Output
                        cmd.Parameters.Add(p)

                        cmd.ExecuteNonQuery()

                        ' The output value becomes text and then Integer. A null output gives an
                        ' empty text, which fails conversion and ends in the rollback below.
                        idPlantillaRec = cmd.Parameters("@idPlantillaRecibo").Value.ToString 'Recuperando el parametro de salida de la constante

                        ' The id is on screen before commit. The Catch clears it again, so after a
                        ' failed insert the form is still treated as a new template.
                        txtidPlantillaRecibo.Text = idPlantillaRec


                    End With
                    cm = Nothing

                    ' The stored-procedure parameters remain on cmd, but none of the detail INSERT
                    ' texts reference them.
                    cmd.CommandType = CommandType.Text

                    SentVarios = GuardarDetallePercepciones(idPlantillaRec)
                    SentVariosDed = GuardarDetalleDeducciones(idPlantillaRec)
                    SentVariosOtro = GuardarDetalleOtroPago(idPlantillaRec)


                    For Each obj As Object In SentVarios
                        strsql = obj.ToString
                        cmd.CommandText = strsql.ToString
                        cmd.ExecuteNonQuery()
                    Next

                    For Each obj As Object In SentVariosDed
                        strsqlDed = obj.ToString
                        cmd.CommandText = strsqlDed.ToString
                        cmd.ExecuteNonQuery()
                    Next

                    For Each obj As Object In SentVariosOtro
                        strsqlOtro = obj.ToString
                        cmd.CommandText = strsqlOtro.ToString
                        cmd.ExecuteNonQuery()
                    Next

                    Transaccion.Commit()
                    EsOK = True
                Catch ex As Exception

                    ' An error whose text mentions idx_NombrePlantilla is reported as a template
                    ' that already exists; other errors show their raw message.
                    If InStr(ex.Message, "idx_NombrePlantilla") > 0 Then
                        ShowErrorMessage("Plantilla existe.", DatosEmpresa.Nombre)
                    Else
                        MessageBox.Show(ex.Message)
                    End If

                    Transaccion.Rollback()
                    txtidPlantillaRecibo.Text = ""
                    EsOK = False
                Finally
                    If conn.State = ConnectionState.Open Then
                        conn.Close()
                    End If
                End Try
            End Using
        End Using

        Return EsOK
    End Function

#End Region

#Region "Deducciones"


#Region "Eventos"


    ''' <summary>
    ''' Bound to the deduction type box. Entering it hides the perception list, and shows and
    ''' refills the deduction list only when the box already has text.
    ''' </summary>
    Private Sub txtClaveDeduccion_Enter(sender As Object, e As EventArgs) Handles txtTipoDeduccion.Enter

        dgTipoPercepcion.Visible = False

        If txtTipoDeduccion.Text.Length > 0 Then
            dgTipoDeduccion.Visible = True
            BuscarDeducciones()
        Else
            dgTipoDeduccion.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Fills the deduction suggestion list from NOMINA_TipoDeduccion, leaving out type keys 006 and
    ''' 014. When the box has text, it keeps only rows whose type key or name contains that text.
    ''' ClaveDeduccion falls back to ClaveTipoDeduccion when null. Errors are shown, not thrown.
    ''' </summary>
    Private Sub BuscarDeducciones()

        Using conn As New SqlConnection(StringConection)

            '--CLAVE DEDUCCION

            Try

                btnBuscar.Cursor = Cursors.WaitCursor

                Dim sql As New System.Text.StringBuilder

                sql.Append("SELECT idTipoDeduccion,ClaveTipoDeduccion,isNull(ClaveDeduccion,ClaveTipoDeduccion) as ClaveDeduccion,TipoDeduccion  ")
                sql.Append("FROM NOMINA_TipoDeduccion ")
                sql.Append(" Where ClaveTipoDeduccion not in ('006', '014') ")

                If txtTipoDeduccion.Text.Trim.Length > 0 Then
                    sql.Append(" and (ClaveTipoDeduccion like '%")
                    ' The typed text goes inside the LIKE literal with each ' doubled; % and _
                    ' typed by the user still act as wildcards.
                    sql.Append(txtTipoDeduccion.Text.Trim.Replace("'", "''")).Append("%' ")
                    sql.Append(" Or  TipoDeduccion like '%")
                    sql.Append(txtTipoDeduccion.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                sql.Append(" ORDER BY ClaveTipoDeduccion")

                dgTipoDeduccion.DataSource = LoadDataSet(sql.ToString, conn)
                ' Columns are addressed by the names and aliases in the SELECT, so renaming one
                ' there affects these lines.
                dgTipoDeduccion.Columns("TipoDeduccion").Width = 250

                ' Hiding the id column is why the Enter handler makes column 1 the current cell.
                dgTipoDeduccion.Columns("idTipoDeduccion").Visible = False
                dgTipoDeduccion.Columns("TipoDeduccion").HeaderText = "Concepto deducción"
                dgTipoDeduccion.Columns("ClaveTipoDeduccion").HeaderText = "Tipo"
                dgTipoDeduccion.Columns("ClaveDeduccion").HeaderText = "Clave"

                dgTipoDeduccion.ClearSelection()
                sql = Nothing

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                btnBuscar.Cursor = Cursors.Hand

            End Try


        End Using


    End Sub

    ''' <summary>
    ''' Enter (character 13) looks up that exact type key. The label is set even on no match, where
    ''' slot 3 is empty; the key box is filled and focused only when an id came back.
    ''' </summary>
    Private Sub txtTipoDeduccion_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTipoDeduccion.KeyPress

        If e.KeyChar = Convert.ToChar(13) Then
            arrDeducciones = fnDatosDeduccion(txtTipoDeduccion.Text)
            lblTipoDeduccion.Text = arrDeducciones(3)
            If arrDeducciones(0) <> "" Then
                txtClaveDeduccion.Text = arrDeducciones(2)
                txtClaveDeduccion.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns six strings: 0 id, 1 type key, 2 key, 3 concept, with 4 and 5 always empty. If there
    ''' is no match or any error occurs, all six are empty. An error is also shown to the user.
    ''' </summary>
    Private Function fnDatosDeduccion(ByVal clave As String) As String()
        Dim Datos(5) As String

        Using conn As New SqlConnection(StringConection)
            Try
                For i As Integer = 0 To 5
                    Datos(i) = ""
                Next

                Using cmd As New SqlCommand
                    With cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idTipoDeduccion,ClaveTipoDeduccion,isNull(ClaveDeduccion,ClaveTipoDeduccion) as ClaveDeduccion,TipoDeduccion FROM NOMINA_TipoDeduccion WHERE ClaveTipoDeduccion = @Clave  "
                        .Parameters.AddWithValue("@Clave", clave)
                        .Connection = conn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader()
                            ' Only the first row is used. When the key matches nothing, Read
                            ' returns False, HasRows is False and all six slots stay empty; for
                            ' example, a key with no type gives six empty strings.
                            dr.Read()
                            If dr.HasRows Then
                                Datos(0) = CStr(dr("idTipoDeduccion"))
                                Datos(1) = CStr(dr("ClaveTipoDeduccion"))
                                Datos(2) = CStr(dr("ClaveDeduccion"))
                                Datos(3) = CStr(dr("TipoDeduccion"))
                                Datos(4) = ""
                                ' The label is also set here as a side effect, besides what the
                                ' callers do.
                                lblTipoDeduccion.Text = Datos(3)
                            End If
                        End Using
                    End With
                End Using

            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                End If
            End Try
        End Using

        Return Datos
    End Function

    ''' <summary>
    ''' Bound to text changes of the deduction type box, so the list is requeried on each keystroke.
    ''' </summary>
    Private Sub txtClaveDeduccion_TextChanged(sender As Object, e As EventArgs) Handles txtTipoDeduccion.TextChanged

        If txtTipoDeduccion.Text.Length > 0 Then
            dgTipoDeduccion.Visible = True
            BuscarDeducciones()
        Else
            dgTipoDeduccion.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Entering the amount or key boxes hides the deduction list.
    ''' </summary>
    Private Sub txtImporteGravadoDeduccion_Enter(sender As Object, e As EventArgs) Handles txtImporteGravadoDeduccion.Enter _
        , txtImporteExentoDeduccion.Enter, txtClaveDeduccion.Enter

        dgTipoDeduccion.Visible = False

    End Sub

    ''' <summary>
    ''' Each key goes to NumConFracTextBox first. Then Enter in either amount box adds the line
    ''' through the add button, with all its checks.
    ''' </summary>
    Private Sub txtImporteGravadoDeduccion_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtImporteGravadoDeduccion.KeyPress _
        , txtImporteExentoDeduccion.KeyPress

        NumConFracTextBox(CType(sender, TextBox), e)
        If e.KeyChar = Convert.ToChar(13) Then
            btnAgregarDeducciones.PerformClick()
        End If

    End Sub


#End Region


#End Region



#Region "Búsqueda, limpieza y captura de deducciones y otros pagos"

    ''' <summary>
    ''' Loads the template's perception lines into their grid (frmBuscarPlantillaRecibos calls it
    ''' for the template picked).
    ''' </summary>
    Public Sub BuscarDetallesPercepciones(ByVal idPlantilla As Integer)
        ' Setting RowCount to 0 empties the grid before loading. Cells are filled by position in
        ' the SELECT's column order, starting with the line id, and lines come back ordered by
        ' that id.
        dgDetallePercepcion.RowCount = 0
        For Each r As DataRow In DetallesPlantilla("SELECT idPlantillaReciboPercepcion, TipoPercepcion, ClavePercepcion, ConceptoPercepcion, ImporteGravadoPercepcion, ImporteExentoPercepcion FROM NOMINA_PlantillaReciboPercepcion WHERE idPlantillaRecibo = @idPlantilla ORDER BY idPlantillaReciboPercepcion", idPlantilla).Rows
            dgDetallePercepcion.Rows.Add(r(0), r(1), r(2), r(3), r(4), r(5))
        Next
        ActualizaTotal()
    End Sub

    ''' <summary>
    ''' Same loading pattern for deduction lines.
    ''' </summary>
    Public Sub BuscarDetallesDeducciones(ByVal idPlantilla As Integer)
        dgDetalleDeduccion.RowCount = 0
        For Each r As DataRow In DetallesPlantilla("SELECT idPlantillaReciboDeduccion, TipoDeduccion, ClaveDeduccion, ConceptoDeduccion, ImporteGravadoDeduccion, ImporteExentoDeduccion FROM NOMINA_PlantillaReciboDeduccion WHERE idPlantillaRecibo = @idPlantilla ORDER BY idPlantillaReciboDeduccion", idPlantilla).Rows
            dgDetalleDeduccion.Rows.Add(r(0), r(1), r(2), r(3), r(4), r(5))
        Next
        ActualizaTotal()
    End Sub

    ''' <summary>
    ''' Other-payment lines load their first five fields plus SubsidioCausado; SaldoAFavor, Anno and
    ''' RemanenteSalFav are not loaded.
    ''' </summary>
    Public Sub BuscarDetallesOtroPago(ByVal idPlantilla As Integer)
        dgDetalleOtroPago.RowCount = 0
        For Each r As DataRow In DetallesPlantilla("SELECT idPlantillaReciboOtroPago, TipoOtroPago, ClaveOtroPago, ConceptoOtroPago, ImporteOtroPago, SubsidioCausado FROM NOMINA_PlantillaReciboOtroPago WHERE idPlantillaRecibo = @idPlantilla ORDER BY idPlantillaReciboOtroPago", idPlantilla).Rows
            dgDetalleOtroPago.Rows.Add(r(0), r(1), r(2), r(3), r(4), r(5))
        Next
        ActualizaTotal()
    End Sub

    Private Function DetallesPlantilla(ByVal consulta As String, ByVal idPlantilla As Integer) As DataTable
        Dim tabla As New DataTable
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand(consulta, cn)
                cmd.Parameters.AddWithValue("@idPlantilla", idPlantilla)
                Using adp As New SqlDataAdapter(cmd)
                    adp.Fill(tabla)
                End Using
            End Using
        End Using
        Return tabla
    End Function

    ''' <summary>
    ''' Clears the template on screen, header and lines, for a new one.
    ''' </summary>
    Public Sub LimpiaTodo()
        ' Clearing the id makes the next save insert a new template instead of updating.
        txtidPlantillaRecibo.Text = ""
        txtNombrePlantilla.Text = ""
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        dgDetallePercepcion.RowCount = 0
        dgDetalleDeduccion.RowCount = 0
        dgDetalleOtroPago.RowCount = 0
        LimpiaCamposPercepciones()
        LimpiaCamposDeducciones()
        LimpiaCamposOtroPago()
        ActualizaTotal()
        txtNombrePlantilla.Focus()
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        LimpiaTodo()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        ' Opens the search form's default instance as a modal dialog, centered on screen.
        frmBuscarPlantillaRecibos.StartPosition = FormStartPosition.CenterScreen
        frmBuscarPlantillaRecibos.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes the template on screen with its lines, after the user confirms.
    ''' </summary>
    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        ' Without an id nothing has been saved yet, so there is nothing to delete.
        If txtidPlantillaRecibo.Text = "" Then
            ShowErrorMessage("Seleccione la plantilla a eliminar.", DatosEmpresa.Nombre)
            Exit Sub
        End If
        If MessageBox.Show("¿Seguro desea eliminar esta plantilla?", DatosEmpresa.Nombre, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
        Using cn As New SqlConnection(StringConection)
            cn.Open()
            Dim tran As SqlTransaction = cn.BeginTransaction
            Try
                Using cmd As SqlCommand = cn.CreateCommand
                    cmd.Transaction = tran
                    ' One parameter serves all four statements, because it stays on the command
                    ' while CommandText changes.
                    cmd.Parameters.AddWithValue("@idPlantillaRecibo", txtidPlantillaRecibo.Text)
                    ' The three detail tables are emptied before the header row, all in one
                    ' transaction. On any error nothing is deleted and the form keeps its data.
                    For Each tabla As String In {"NOMINA_PlantillaReciboPercepcion", "NOMINA_PlantillaReciboDeduccion", "NOMINA_PlantillaReciboOtroPago", "NOMINA_PlantillaRecibos"}
                        cmd.CommandText = "DELETE FROM " & tabla & " WHERE idPlantillaRecibo = @idPlantillaRecibo"
                        cmd.ExecuteNonQuery()
                    Next
                End Using
                tran.Commit()
                ' The form is cleared only after the commit succeeds.
                LimpiaTodo()
                ShowMessage("Plantilla eliminada correctamente.", DatosEmpresa.Nombre)
            Catch ex As Exception
                tran.Rollback()
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The delete button column of each detail grid removes that line.
    ''' </summary>
    Private Sub dgDetalle_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetallePercepcion.CellContentClick, dgDetalleDeduccion.CellContentClick, dgDetalleOtroPago.CellContentClick
        Dim grid As DataGridView = CType(sender, DataGridView)
        ' Header clicks (index -1) are ignored. Only a click in a button column removes the line,
        ' and totals are then recomputed.
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso TypeOf grid.Columns(e.ColumnIndex) Is DataGridViewButtonColumn Then
            grid.Rows.RemoveAt(e.RowIndex)
            ActualizaTotal()
        End If
    End Sub

    ''' <summary>
    ''' A click on an amount or concept cell lets it be edited; leaving the cell locks the grid
    ''' again and updates the totals.
    ''' </summary>
    Private Sub dgDetalle_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetallePercepcion.CellClick, dgDetalleDeduccion.CellClick
        If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 Then
            Dim nombre As String = CType(sender, DataGridView).Columns(e.ColumnIndex).Name
            ' Only columns whose names start with clImporte or clConcepto unlock the grid. The
            ' whole grid becomes writable, not just the cell, until CellLeave locks it again.
            If nombre.StartsWith("clImporte") Or nombre.StartsWith("clConcepto") Then CType(sender, DataGridView).ReadOnly = False
        End If
    End Sub

    Private Sub dgDetalle_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles dgDetallePercepcion.CellLeave, dgDetalleDeduccion.CellLeave
        CType(sender, DataGridView).ReadOnly = True
        ActualizaTotal()
    End Sub

    Private Sub txtTipoPercepcion_Leave(sender As Object, e As EventArgs) Handles txtTipoPercepcion.Leave
        ' When the type list is the focused control, the lookup is left to the list's own
        ' handlers. Otherwise the typed key is looked up exactly, and the key box is overwritten
        ' only when an id came back.
        If dgTipoPercepcion.Focused Then Exit Sub
        arrPercepciones = fnDatosPercepcion(txtTipoPercepcion.Text)
        lblTipoPercepcion.Text = arrPercepciones(3)
        If arrPercepciones(0) <> "" Then txtClavePercepcion.Text = arrPercepciones(2)
    End Sub

    Private Sub txtTipoDeduccion_Leave(sender As Object, e As EventArgs) Handles txtTipoDeduccion.Leave
        ' Same rule for deductions. Here a key with no match clears the label, since
        ' fnDatosDeduccion returns empty slots.
        If dgTipoDeduccion.Focused Then Exit Sub
        arrDeducciones = fnDatosDeduccion(txtTipoDeduccion.Text)
        lblTipoDeduccion.Text = arrDeducciones(3)
        If arrDeducciones(0) <> "" Then txtClaveDeduccion.Text = arrDeducciones(2)
    End Sub

    ''' <summary>
    ''' Enter in a key box moves on to the next field.
    ''' </summary>
    Private Sub txtClave_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtClavePercepcion.KeyPress, txtClaveDeduccion.KeyPress
        ' Enter is swallowed and focus moves forward to the next tab stop, wrapping around after
        ' the last control.
        If e.KeyChar = Convert.ToChar(13) Then
            e.Handled = True
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
        End If
    End Sub

    Private Sub btnAgregarDeducciones_Click(sender As Object, e As EventArgs) Handles btnAgregarDeducciones.Click
        ' As with perceptions, only a key of at least three characters is required. The line takes
        ' lookup slots 0 and 1, the typed key, slot 3 and both amounts as typed.
        If txtClaveDeduccion.Text.Length < 3 Then
            ShowErrorMessage("La clave debe ser de 3 a 15 caracteres.", DatosEmpresa.Nombre)
            txtClaveDeduccion.Focus()
        Else
            dgDetalleDeduccion.Rows.Add(arrDeducciones(0), arrDeducciones(1), txtClaveDeduccion.Text, arrDeducciones(3), txtImporteGravadoDeduccion.Text, txtImporteExentoDeduccion.Text)
            ActualizaTotal()
            LimpiaCamposDeducciones()
            txtTipoDeduccion.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors LimpiaCamposPercepciones; arrDeducciones must hold at least six elements.
    ''' </summary>
    Private Sub LimpiaCamposDeducciones()
        txtTipoDeduccion.Text = ""
        lblTipoDeduccion.Text = ""
        txtImporteGravadoDeduccion.Text = "0"
        txtImporteExentoDeduccion.Text = "0"
        txtClaveDeduccion.Text = ""
        For i As Integer = 0 To 5
            arrDeducciones(i) = ""
        Next
    End Sub

    Private Sub dgTipoDeduccion_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTipoDeduccion.CellContentClick
        If e.RowIndex >= 0 Then
            ' Setting the type box fires TextChanged, which requeries the list with that key
            ' before the lookup below runs.
            txtTipoDeduccion.Text = sender.Rows(e.RowIndex).Cells("ClaveTipoDeduccion").Value
            arrDeducciones = fnDatosDeduccion(txtTipoDeduccion.Text)
        End If
        ' After a header click these come from the previous lookup. Moving focus to the taxable
        ' amount hides the list through that box's Enter handler.
        txtClaveDeduccion.Text = arrDeducciones(2)
        lblTipoDeduccion.Text = arrDeducciones(3)
        txtImporteGravadoDeduccion.Focus()
    End Sub

    Private Sub dgTipoDeduccion_Enter(sender As Object, e As EventArgs) Handles dgTipoDeduccion.Enter
        If dgTipoDeduccion.RowCount > 0 Then
            dgTipoDeduccion.Rows.Item(0).Selected = True
            ' Column 0 is the hidden id, so column 1 is the first cell that can be made current.
            dgTipoDeduccion.CurrentCell = dgTipoDeduccion.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgTipoDeduccion_KeyDown(sender As Object, e As KeyEventArgs) Handles dgTipoDeduccion.KeyDown
        ' Same Enter handling as the perception list: key down is marked handled, key up moves
        ' focus to the amount, and Leave copies the selected row.
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub dgTipoDeduccion_KeyUp(sender As Object, e As KeyEventArgs) Handles dgTipoDeduccion.KeyUp
        If e.KeyCode = Keys.Enter Then txtImporteGravadoDeduccion.Focus()
    End Sub

    Private Sub dgTipoDeduccion_Leave(sender As Object, e As EventArgs) Handles dgTipoDeduccion.Leave
        ' With a selected row its type is looked up again; otherwise arrDeducciones keeps its
        ' earlier values. Either way the boxes are refilled and the list is hidden.
        If dgTipoDeduccion.RowCount > 0 AndAlso dgTipoDeduccion.SelectedCells.Count > 0 Then
            Dim Idx As Integer = dgTipoDeduccion.SelectedCells(0).RowIndex
            If Idx >= 0 Then
                txtTipoDeduccion.Text = dgTipoDeduccion.Rows(Idx).Cells("ClaveTipoDeduccion").Value
                arrDeducciones = fnDatosDeduccion(txtTipoDeduccion.Text)
            End If
        End If
        txtClaveDeduccion.Text = arrDeducciones(2)
        lblTipoDeduccion.Text = arrDeducciones(3)
        dgTipoDeduccion.Visible = False
    End Sub

#Region "Otros pagos"

    Private Sub BuscarTipoOtroPago()
        Using cn As New SqlConnection(StringConection)
            Try
                Dim sql As New StringBuilder("SELECT idTipoOtroPago, ClaveTipoOtroPago, TipoOtroPago FROM NOMINA_TipoOtroPago")
                If txtTipoOtroPago.Text.Trim.Length > 0 Then sql.Append(" WHERE ClaveTipoOtroPago LIKE @Texto OR TipoOtroPago LIKE @Texto")
                sql.Append(" ORDER BY ClaveTipoOtroPago")
                dgTipoOtroPago.DataSource = LoadDataSet(sql.ToString, {New SqlParameter("@Texto", "%" & txtTipoOtroPago.Text.Trim & "%")}, cn)
                dgTipoOtroPago.Columns("TipoOtroPago").Width = 250
                dgTipoOtroPago.Columns("idTipoOtroPago").Visible = False
                dgTipoOtroPago.Columns("TipoOtroPago").HeaderText = "Concepto otro pago"
                dgTipoOtroPago.Columns("ClaveTipoOtroPago").HeaderText = "Clave"
                dgTipoOtroPago.ClearSelection()
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The other-payment type of that key: 0 id, 1 key, 2 name, 3 name (the concept of the line);
    ''' six empty slots when there is none. Type 002 (employment subsidy) shows the subsidy box.
    ''' </summary>
    Private Function fnDatosOtroPago(ByVal clave As String) As String()
        Dim arr() As String = {"", "", "", "", "", ""}
        ' This lookup has no Try, so a database error reaches the event handler that called it.
        Using cn As New SqlConnection(StringConection)
            Using cmd As New SqlCommand("SELECT idTipoOtroPago, ClaveTipoOtroPago, TipoOtroPago FROM NOMINA_TipoOtroPago WHERE ClaveTipoOtroPago = @Clave", cn)
                cmd.Parameters.AddWithValue("@Clave", clave.Trim)
                cn.Open()
                Using dr As SqlDataReader = cmd.ExecuteReader()
                    If dr.Read() Then
                        arr(0) = CStr(dr("idTipoOtroPago"))
                        arr(1) = CStr(dr("ClaveTipoOtroPago"))
                        arr(2) = CStr(dr("TipoOtroPago"))
                        arr(3) = arr(2)
                    End If
                End Using
            End Using
        End Using
        ' A failed lookup leaves slot 1 empty, so the subsidy label and box are hidden.
        lblSubsidioCausado.Visible = (arr(1) = "002")
        txtSubsidioCausado.Visible = (arr(1) = "002")
        Return arr
    End Function

    Private Sub txtTipoOtroPago_Enter(sender As Object, e As EventArgs) Handles txtTipoOtroPago.Enter
        ' Entering this box hides the other two lists; the other-payment list shows and refills
        ' only when the box has text.
        dgTipoPercepcion.Visible = False
        dgTipoDeduccion.Visible = False
        dgTipoOtroPago.Visible = txtTipoOtroPago.Text.Length > 0
        If dgTipoOtroPago.Visible Then BuscarTipoOtroPago()
    End Sub

    Private Sub txtTipoOtroPago_TextChanged(sender As Object, e As EventArgs) Handles txtTipoOtroPago.TextChanged
        dgTipoOtroPago.Visible = txtTipoOtroPago.Text.Length > 0
        If dgTipoOtroPago.Visible Then BuscarTipoOtroPago()
    End Sub

    Private Sub txtTipoOtroPago_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTipoOtroPago.KeyPress
        ' Enter looks up the exact key. Unlike the other panels, the label shows slot 2 (the name)
        ' and the key box gets slot 1, the type key itself.
        If e.KeyChar = Convert.ToChar(13) Then
            arrOtroPago = fnDatosOtroPago(txtTipoOtroPago.Text)
            lblTipoOtroPago.Text = arrOtroPago(2)
            If arrOtroPago(0) <> "" Then
                txtClaveOtroPago.Text = arrOtroPago(1)
                txtClaveOtroPago.Focus()
            End If
        End If
    End Sub

    Private Sub txtTipoOtroPago_Leave(sender As Object, e As EventArgs) Handles txtTipoOtroPago.Leave
        ' Same lookup as the Enter case, skipped while the list has focus.
        If dgTipoOtroPago.Focused Then Exit Sub
        arrOtroPago = fnDatosOtroPago(txtTipoOtroPago.Text)
        lblTipoOtroPago.Text = arrOtroPago(2)
        If arrOtroPago(0) <> "" Then txtClaveOtroPago.Text = arrOtroPago(1)
    End Sub

    Private Sub txtClaveOtroPago_Enter(sender As Object, e As EventArgs) Handles txtClaveOtroPago.Enter
        dgTipoOtroPago.Visible = False
    End Sub

    Private Sub txtImporteOtroPago_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtImporteOtroPago.KeyPress, txtSubsidioCausado.KeyPress
        ' Amount and subsidy keys go through NumConFracTextBox, and Enter adds the line.
        NumConFracTextBox(CType(sender, TextBox), e)
        If e.KeyChar = Convert.ToChar(13) Then btnAgregarOtroPago.PerformClick()
    End Sub

    Private Sub btnAgregarOtroPago_Click(sender As Object, e As EventArgs) Handles btnAgregarOtroPago.Click
        ' Unlike the other panels, a found type (non-empty slot 0) is required before the key
        ' length check.
        If arrOtroPago(0) = "" Then
            ShowErrorMessage("Capture un tipo de otro pago válido.", DatosEmpresa.Nombre)
            txtTipoOtroPago.Focus()
        ElseIf txtClaveOtroPago.Text.Length < 3 Then
            ShowErrorMessage("La clave debe ser de 3 a 15 caracteres.", DatosEmpresa.Nombre)
            txtClaveOtroPago.Focus()
        Else
            ' The first cell is left empty because the line has no saved id yet. Empty amount
            ' boxes become "0" so FormatoImporte can parse them at save; amount "" with subsidy
            ' "125.5" adds "0" and "125.5".
            dgDetalleOtroPago.Rows.Add("", arrOtroPago(1), txtClaveOtroPago.Text, arrOtroPago(2), If(txtImporteOtroPago.Text = "", "0", txtImporteOtroPago.Text), If(txtSubsidioCausado.Text = "", "0", txtSubsidioCausado.Text))
            ActualizaTotal()
            LimpiaCamposOtroPago()
            txtTipoOtroPago.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Blanking slot 0 means the next add is refused until a new type is found.
    ''' </summary>
    Private Sub LimpiaCamposOtroPago()
        txtTipoOtroPago.Text = ""
        lblTipoOtroPago.Text = ""
        txtClaveOtroPago.Text = ""
        txtImporteOtroPago.Text = "0"
        txtSubsidioCausado.Text = "0"
        For i As Integer = 0 To 5
            arrOtroPago(i) = ""
        Next
    End Sub

    ''' <summary>
    ''' Picking a row works as in the deduction list, but focus moves to the key box, not the
    ''' amount.
    ''' </summary>
    Private Sub dgTipoOtroPago_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgTipoOtroPago.CellContentClick
        If e.RowIndex >= 0 Then
            txtTipoOtroPago.Text = sender.Rows(e.RowIndex).Cells("ClaveTipoOtroPago").Value
            arrOtroPago = fnDatosOtroPago(txtTipoOtroPago.Text)
        End If
        txtClaveOtroPago.Text = arrOtroPago(1)
        lblTipoOtroPago.Text = arrOtroPago(2)
        txtClaveOtroPago.Focus()
    End Sub

    Private Sub dgTipoOtroPago_Enter(sender As Object, e As EventArgs) Handles dgTipoOtroPago.Enter
        ' Selects the first row and makes its column 1 current, past the hidden id column, so
        ' Enter and Leave have a row to take.
        If dgTipoOtroPago.RowCount > 0 Then
            dgTipoOtroPago.Rows(0).Selected = True
            dgTipoOtroPago.CurrentCell = dgTipoOtroPago.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgTipoOtroPago_KeyDown(sender As Object, e As KeyEventArgs) Handles dgTipoOtroPago.KeyDown
        If e.KeyCode = Keys.Enter Then e.Handled = True
    End Sub

    Private Sub dgTipoOtroPago_KeyUp(sender As Object, e As KeyEventArgs) Handles dgTipoOtroPago.KeyUp
        ' Enter moves focus to the key box, which hides the list and fires its Leave.
        If e.KeyCode = Keys.Enter Then txtClaveOtroPago.Focus()
    End Sub

    Private Sub dgTipoOtroPago_Leave(sender As Object, e As EventArgs) Handles dgTipoOtroPago.Leave
        ' Leaving takes the row of the first selected cell. With none, arrOtroPago keeps its
        ' earlier lookup and the boxes are refilled from it, then the list is hidden.
        If dgTipoOtroPago.RowCount > 0 AndAlso dgTipoOtroPago.SelectedCells.Count > 0 Then
            Dim i As Integer = dgTipoOtroPago.SelectedCells(0).RowIndex
            If i >= 0 Then
                txtTipoOtroPago.Text = dgTipoOtroPago.Rows(i).Cells("ClaveTipoOtroPago").Value
                arrOtroPago = fnDatosOtroPago(txtTipoOtroPago.Text)
            End If
        End If
        txtClaveOtroPago.Text = arrOtroPago(1)
        lblTipoOtroPago.Text = arrOtroPago(2)
        dgTipoOtroPago.Visible = False
    End Sub

#End Region

#End Region

End Class
