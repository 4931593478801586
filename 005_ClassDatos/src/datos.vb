' Shared helpers that move one record between WinForms controls, a DataGridView row and a SQL
' Server table. Every helper is driven by a fields dictionary that maps each control name to a
' three-item array: the column name (also the grid column's name), a role code, and a type code
' such as V, N, NC, D, DT or T. ValidateInfo checks the controls, CreateItem inserts them,
' UpdateItem writes only the changed columns, and DeleteItem removes the selected row. UpdateItem
' and DeleteItem take their key values from the grid's current row, while FillControlsOnSelectRow,
' AddItem and UpdateGridRow keep the controls and that row in step. SQL is built as text, with
' string values quoted and their quotes doubled, and numbers rebuilt through NumericLiteral or
' invariant Double formatting. The form is typed Object, so controls and members such as Value are
' reached by late binding, which needs Option Strict Off.
Imports System.Text
Imports System.Data
Imports System.Data.SqlClient
Imports System.Globalization
Imports Telerik.WinControls.UI

''' <summary>
''' A NotInheritable class with a private constructor, so it is never instantiated and is used only
''' through its Shared members.
''' </summary>
Public NotInheritable Class datos

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Parses the text as a Decimal under the invariant culture and prints it back the same way, so
    ''' only digits, a minus sign and a point reach the SQL text; for example "1234.50" stays
    ''' "1234.50" and "1e3" becomes "1000". Thousands separators are not allowed by
    ''' NumberStyles.Float, so callers strip commas first, and any other text throws a
    ''' FormatException.
    ''' </summary>
    Private Shared Function NumericLiteral(ByVal value As String) As String
        Return Decimal.Parse(value, NumberStyles.Float, CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Empresa is the caption of each box; this method and ShowMessage show the same exclamation
    ''' box with one OK button.
    ''' </summary>
    Public Shared Sub ShowValidationMessage(ByVal strMsg As String, Empresa As String)
        MessageBox.Show(strMsg, Empresa, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Public Shared Sub ShowErrorMessage(ByVal strMsg As String, Empresa As String)
        MessageBox.Show(strMsg, Empresa, MessageBoxButtons.OK, MessageBoxIcon.[Error])
    End Sub

    Public Shared Sub ShowMessage(ByVal strMsg As String, Empresa As String)
        MessageBox.Show(strMsg, Empresa, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    ''' <summary>
    ''' Runs the query as plain text and returns only the first table of the result; a query that
    ''' returns no result set fails at Tables(0) and goes through the Catch.
    ''' </summary>
    Public Shared Function LoadDataSet(ByVal strQry As String, Conn As SqlConnection) As DataTable
        Try

            Return SqlHelper.ExecuteDataset(Conn, CommandType.Text, strQry).Tables(0)
        Catch ex As Exception
            ' The new exception keeps the message and the caught exception's InnerException, but
            ' not the caught exception itself, so its type and stack trace are not passed on.
            Throw New Exception(ex.Message, ex.InnerException)
        Finally
            ' Conn is closed after each call, whether the query succeeded or threw.
            Conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' The same as the overload above, except that values travel as SqlParameter objects instead of
    ''' being written into the query text.
    ''' </summary>
    Public Shared Function LoadDataSet(ByVal strQry As String,
                                       arParms() As SqlParameter,
                                       Conn As SqlConnection) As DataTable
        Try
            Return SqlHelper.ExecuteDataset(Conn, CommandType.Text, strQry, arParms).Tables(0)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex.InnerException)
        Finally
            Conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns True when every checked field passes and strMsgValidationRules is empty; otherwise
    ''' it shows one message listing every problem, focuses the first failing control, and returns
    ''' False. Fields with role "K" or "M" must be non-empty, and fields with role "" are checked
    ''' only when they hold something. Fields with any other role are not checked.
    ''' </summary>
    Public Shared Function ValidateInfo(ByVal fields As Dictionary(Of String, String()),
                                        ByVal frmForm As Object,
                                        Optional ByVal strMsgValidationRules As String = "",
                                        Optional Empresa As String = "") As Boolean
        Try

            Dim strTypeControl As String = String.Empty
            Dim existValue As String = String.Empty
            Dim msgError As New StringBuilder
            '-Controlar el primer campo para poner el foco
            Dim keyField As String = String.Empty

            ' Fields are visited in the order the dictionary enumerates them, and this order
            ' decides which failing control gets the focus.
            For Each key As String In fields.Keys

                Dim arrField() As String = fields.Item(key)

                ' For these roles an empty value is an error, whatever the type code.
                If arrField(1).Equals("K") Or arrField(1).Equals("M") Then
                    '-Se llena la coleccion de valores
                    strTypeControl = frmForm.Controls(key).ToString.ToLower()

                    ' The control kind is found by searching the lowercased ToString text for
                    ' fragments of a type name, so the order of these tests matters. A list is
                    ' read through SelectedValue, a group box through its checked radio button,
                    ' and a number box through Value.
                    If strTypeControl.IndexOf("combobox") >= 0 Or strTypeControl.IndexOf("listbox") >= 0 Then

                        If IsNothing(CType(frmForm.Controls(key), ListControl).SelectedValue) Then
                            existValue = String.Empty
                        Else
                            existValue = CType(frmForm.Controls(key), ListControl).SelectedValue.ToString().Trim()
                        End If

                    ElseIf strTypeControl.IndexOf("groupbox") >= 0 Then
                        existValue = String.Empty

                        ' Every child of the group box is cast to RadioButton, so any other child
                        ' control throws. If more than one is checked, the last one checked wins.
                        ' The value is the radio's Tag or, when the Tag is empty, its Name.
                        For i As Integer = 0 To frmForm.Controls(key).Controls.Count - 1

                            If CType(frmForm.Controls(key).Controls(i), RadioButton).Checked Then
                                existValue = CType(frmForm.Controls(key).Controls(i), RadioButton).Tag
                                If String.IsNullOrEmpty(existValue) Then
                                    existValue = CType(frmForm.Controls(key).Controls(i), RadioButton).Name
                                End If
                            End If
                        Next
                    ElseIf strTypeControl.IndexOf("numbartextbox") >= 0 Then
                        ' Value is resolved at run time by late binding; a control without that
                        ' member throws MissingMemberException.
                        existValue = frmForm.Controls(key).Value.ToString()
                    Else
                        existValue = frmForm.Controls(key).Text.Trim()
                    End If

                    '-Se arma bodyMail de validación
                    If existValue.Length = 0 Then
                        ' The control's Tag is the label shown to the user in the message, for
                        ' example "- Nombre no puede ser blanco".
                        msgError.Append("- ").Append(frmForm.Controls(key).Tag).Append(" no puede ser blanco").Append(vbCrLf)
                        If keyField.Length = 0 Then
                            keyField = key
                        End If
                    ElseIf existValue.Length > 0 Then
                        ' IsNumeric and IsDate follow the current culture, so the same text can
                        ' pass or fail depending on the machine's regional settings.
                        If arrField(2).Equals("N") Or arrField(2).Equals("NC") Then
                            If Not (IsNumeric(existValue)) Then
                                msgError.Append("- ").Append(frmForm.Controls(key).Tag).Append(" debe ser un número válido").Append(vbCrLf)
                                If keyField.Length = 0 Then
                                    keyField = key
                                End If
                            End If

                        ElseIf arrField(2).Equals("D") Then
                            If Not (IsDate(existValue)) Then
                                msgError.Append("- ").Append(frmForm.Controls(key).Tag).Append(" formato incorrecto").Append(vbCrLf)
                                If keyField.Length = 0 Then
                                    keyField = key
                                End If
                            End If
                        End If
                    End If 'end of value.length validation

                Else
                    ' Optional fields: lists and group boxes get no special reading here, and only
                    ' their Text is checked.
                    If arrField(1).Equals("") Then
                        strTypeControl = frmForm.Controls(key).ToString.ToLower()

                        If strTypeControl.IndexOf("numbartextbox") >= 0 Then
                            existValue = frmForm.Controls(key).Value.ToString()
                        Else
                            existValue = frmForm.Controls(key).Text.Trim()
                        End If


                        ' A blank masked date is treated as empty, not wrong: "  /  /    " splits
                        ' into pieces that are all blank, so hasValue stays False and no error is
                        ' added, while "12/  /" has a non-blank piece and then fails IsDate.
                        If arrField(2).Equals("D") Then
                            Dim dateValues() As String = existValue.Split("/")
                            Dim hasValue As Boolean = False

                            '-Si fecha tiene espacios, no cumple con formato dd/mm/yyyy))
                            ' cuando solo tiene espacio en blanco, el split no se ejecuta y es tuplas.length es 0,
                            'por eso se prueba que existValue tenga más de 0 caracteres)                         
                            For j As Integer = 0 To dateValues.Length - 1
                                If dateValues(j).Trim().Length > 0 Then
                                    hasValue = True
                                    Exit For
                                End If
                            Next
                            If Not hasValue And dateValues.Length = 0 And existValue.Length > 0 Then
                                hasValue = True
                            End If

                            ' Only a date with some typed content is checked with IsDate.
                            If hasValue And Not IsDate(existValue) Then
                                msgError.Append("- ").Append(frmForm.Controls(key).Tag).Append(" formato incorrecto").Append(vbCrLf)
                                If keyField.Length = 0 Then
                                    keyField = key
                                End If
                            End If
                        ElseIf existValue.Length > 0 And (arrField(2).Equals("N") Or arrField(2).Equals("NC")) Then
                            ' An empty optional number is accepted; only non-empty text must pass
                            ' IsNumeric.
                            If Not (IsNumeric(existValue)) Then
                                msgError.Append("- ").Append(frmForm.Controls(key).Tag).Append(" debe ser un número válido").Append(vbCrLf)
                                If keyField.Length = 0 Then
                                    keyField = key
                                End If
                            End If
                        End If

                    End If 'end of validate empty types
                End If
            Next

            ' Extra rules from the caller are appended as they are, so a non-empty
            ' strMsgValidationRules alone makes the method return False.
            msgError.Append(strMsgValidationRules)

            If msgError.ToString.Length > 0 Then
                If keyField.Length > 0 Then
                    ' The focus goes to the first field that failed. A message that comes only
                    ' from strMsgValidationRules leaves the focus where it is.
                    frmForm.Controls(keyField).Focus()
                End If

                ' The two inserts at position 0 run in reverse, so the header ends up first,
                ' followed by a line break and then the list.
                msgError.Insert(0, vbCrLf)
                msgError.Insert(0, "Por favor, revise la siguiente información:")

                MessageBox.Show(msgError.ToString, Empresa, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False

            End If
            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex.InnerException)
        End Try

    End Function

    ''' <summary>
    ''' Builds and runs "INSERT INTO table (cols) VALUES(vals)" from the controls. Fields with role
    ''' KF, KA or KK are left out of both lists. Each included column and its value are followed by
    ''' a comma, and the trailing comma is turned into the closing parenthesis at the end.
    ''' </summary>
    Public Shared Sub CreateItem(ByVal fields As Dictionary(Of String, String()),
                                 ByVal strTableName As String,
                                 ByVal frmForm As Object,
                                 ByVal Conn As SqlConnection)

        Try

            Dim strQuery As New StringBuilder("INSERT INTO ")
            Dim strFields As New StringBuilder(" VALUES(")
            Dim strTypeControl As String = String.Empty
            Dim existValue As String = String.Empty
            strQuery.Append(strTableName).Append(" (")

            For Each item As String In fields.Keys
                Dim arrField() As String = fields.Item(item)
                ' An excluded field adds neither a column nor a value, which keeps the two lists
                ' the same length.
                If Not arrField(1).Equals("KF") And Not arrField(1).Equals("KA") And Not arrField(1).Equals("KK") Then
                    strQuery.Append(arrField(0)).Append(",")

                    ' Control values are read in the same way as in ValidateInfo, so the same
                    ' control kinds are supported.
                    strTypeControl = frmForm.Controls(item).ToString.ToLower()

                    If strTypeControl.IndexOf("combobox") >= 0 Or strTypeControl.IndexOf("listbox") >= 0 Then
                        If IsNothing(CType(frmForm.Controls(item), ListControl).SelectedValue) Then
                            existValue = String.Empty
                        Else
                            existValue = CType(frmForm.Controls(item), ListControl).SelectedValue.ToString().Trim()
                        End If
                    ElseIf strTypeControl.IndexOf("groupbox") >= 0 Then
                        existValue = String.Empty
                        For i As Integer = 0 To frmForm.Controls(item).Controls.Count - 1
                            If CType(frmForm.Controls(item).Controls(i), RadioButton).Checked Then
                                existValue = CType(frmForm.Controls(item).Controls(i), RadioButton).Tag
                                If String.IsNullOrEmpty(existValue) Then
                                    existValue = CType(frmForm.Controls(item).Controls(i), RadioButton).Name
                                End If
                            End If
                        Next
                    ElseIf strTypeControl.IndexOf("numbartextbox") >= 0 Then
                        existValue = frmForm.Controls(item).Value.ToString()
                    Else
                        existValue = frmForm.Controls(item).Text.Trim()
                    End If

                    ' Dates become yyyyMMdd only when the text is exactly 10 characters long, the
                    ' dd/mm/yyyy shape; CDate parses it with the current culture. Any other
                    ' length, such as an empty mask, becomes "" and is written as NULL.
                    If arrField(2).ToUpper() = "D" Then
                        If existValue.Length = 10 Then
                            existValue = Format(CDate(existValue), "yyyyMMdd")
                        Else
                            existValue = ""
                        End If
                    End If

                    ' DT requires exactly 16 characters (a date plus HH:mm) and T exactly 5
                    ' (HH:mm); any other length becomes NULL.
                    If arrField(2).ToUpper() = "DT" Then
                        If existValue.Length = 16 Then
                            existValue = Format(CDate(existValue), "yyyyMMdd HH:mm")
                        Else
                            existValue = ""
                        End If
                    End If

                    If arrField(2).ToUpper() = "T" Then
                        If existValue.Length = 5 Then
                            existValue = Format(CDate(existValue), "HH:mm")
                        Else
                            existValue = ""
                        End If
                    End If

                    ' An empty value is written as a bare NULL, whatever the type code.
                    If existValue.Length = 0 Then
                        strFields.Append("NULL")
                    ElseIf arrField(2).ToUpper() = "V" Or arrField(2).ToUpper() = "D" Or
                            arrField(2).ToUpper() = "T" Or arrField(2).ToUpper() = "DT" Then
                        strFields.Append("'").Append(existValue.Replace("'", "''")).Append("'")
                    ElseIf arrField(2).ToUpper() = "N" Then
                        ' Commas are removed before parsing, so "1,234.50" is written as 1234.50.
                        strFields.Append(NumericLiteral(existValue.Replace(",", "")))
                    ElseIf arrField(2).ToUpper().Equals("NC") Then
                        ' For NC the control holds the value times 100, so "1550" is stored as
                        ' 15.5; CType parses with the current culture, and the result is printed
                        ' with the invariant culture so the decimal point is a dot.
                        strFields.Append((CType(existValue, Double) / 100).ToString(CultureInfo.InvariantCulture))
                    End If
                    strFields.Append(",")
                End If
            Next

            ' Each Replace is limited to the last character, so only the trailing comma changes:
            ' "INSERT INTO T (A,B," becomes "INSERT INTO T (A,B) " and " VALUES('x',5," becomes "
            ' VALUES('x',5)".
            strQuery.Replace(",", ") ", strQuery.Length - 1, 1)
            strFields.Replace(",", ")", strFields.Length - 1, 1)
            strQuery.Append(strFields)
            ' Errors from the database are rethrown by the Catch with the same message.
            SqlHelper.ExecuteNonQuery(Conn, CommandType.Text, strQuery.ToString())

        Catch ex As Exception
            Throw New Exception(ex.Message, ex.InnerException)
        End Try

    End Sub

    ''' <summary>
    ''' Compares each control with the matching cell of the grid's current row and builds "UPDATE
    ''' table SET ... WHERE ..." with only the changed columns. The row is matched by its key
    ''' columns, whose values come from the grid cells, not from the controls. When something
    ''' changed, the statement runs and the grid row is refreshed; otherwise a warning is shown and
    ''' no SQL is sent.
    ''' </summary>
    Public Shared Sub UpdateItem(ByVal dgData As DataGridView,
                                 ByVal fields As Dictionary(Of String, String()),
                                 ByVal strTableName As String, ByVal frmForm As Object,
                                 ByVal Conn As SqlConnection, Empresa As String)

        Try
            Dim strQuery As New StringBuilder()
            Dim strFields As New StringBuilder()
            Dim strWhere As New StringBuilder(" WHERE ")
            Dim strCurrentControlValue As String = String.Empty
            Dim strNewControlValue As String = String.Empty
            Dim strTypeControl As String = String.Empty
            ' The current cell fixes the row for the whole method, so a grid with no current cell
            ' throws here.
            Dim rowIndex As Integer = dgData.CurrentCell.RowIndex

            'Valores actuales de los controles y la grilla
            For Each item As String In fields.Keys
                Dim arrField() As String = fields.Item(item)
                strTypeControl = frmForm.Controls(item).ToString.ToLower()

                If strTypeControl.IndexOf("combobox") >= 0 Or strTypeControl.IndexOf("listbox") >= 0 Then
                    ' Unlike ValidateInfo and CreateItem, a list with no selection is not mapped
                    ' to "" here: SelectedValue is used directly.
                    strNewControlValue = CType(frmForm.Controls(item), ListControl).SelectedValue.ToString().Trim()
                ElseIf strTypeControl.IndexOf("groupbox") >= 0 Then
                    strNewControlValue = String.Empty

                    For i As Integer = 0 To frmForm.Controls(item).Controls.Count - 1
                        If CType(frmForm.Controls(item).Controls(i), RadioButton).Checked Then
                            strNewControlValue = CType(frmForm.Controls(item).Controls(i), RadioButton).Tag
                            If String.IsNullOrEmpty(strNewControlValue) Then
                                strNewControlValue = CType(frmForm.Controls(item).Controls(i), RadioButton).Name
                            End If
                        End If
                    Next
                ElseIf strTypeControl.IndexOf("numbartextbox") >= 0 Then
                    strNewControlValue = frmForm.Controls(item).Value.ToString()
                Else
                    strNewControlValue = frmForm.Controls(item).Text.Trim()
                End If

                ' A DBNull cell gives "" through ToString, so an empty database value compares as
                ' an empty control.
                strCurrentControlValue = dgData.Rows(rowIndex).Cells(arrField(0)).Value.ToString().Trim

                If IsNothing(strCurrentControlValue) Then
                    strCurrentControlValue = ""
                End If

                'Si es una fecha, se debe hacer una conversion formato para poder comparar los valores
                If arrField(2).ToUpper() = "D" Then
                    'cuando se hace serialización del control, se carga campos diferentes fecha y se debe hacer un cast adicional para poder utilizar la propiedad value
                    If strTypeControl.IndexOf("raddatetimepicker") >= 0 Then
                        ' Both sides are put into yyyyMMdd before they are compared, so a cell
                        ' text that also carries a time still matches a control holding only the
                        ' date.
                        strNewControlValue = Format(CDate(frmForm.Controls(item).Value), "yyyyMMdd")
                        If strCurrentControlValue.Length > 0 Then
                            strCurrentControlValue = Format(CDate(strCurrentControlValue), "yyyyMMdd")
                        End If
                    Else
                        ' A text date is used only when it is exactly 10 characters long;
                        ' otherwise it counts as empty, which can turn into "= NULL" below.
                        If strNewControlValue.Length = 10 Then
                            strNewControlValue = Format(CDate(strNewControlValue), "yyyyMMdd")
                        Else
                            strNewControlValue = ""
                        End If
                        If strCurrentControlValue.Length > 0 Then
                            strCurrentControlValue = Format(CDate(strCurrentControlValue), "yyyyMMdd")
                        Else
                            strCurrentControlValue = ""
                        End If
                    End If
                End If

                ' For DT only the control value is reformatted; the cell text is compared as
                ' ToString gave it.
                If arrField(2).ToUpper() = "DT" Then
                    If strNewControlValue.Length = 16 Then
                        strNewControlValue = Format(CDate(strNewControlValue), "yyyyMMdd HH:mm")
                    Else
                        strNewControlValue = ""
                    End If
                End If

                ' For T both sides are reduced to HH:mm before the comparison.
                If arrField(2).ToUpper() = "T" Then
                    If strNewControlValue.Length = 5 Then
                        strNewControlValue = Format(CDate(strNewControlValue), "HH:mm")
                    Else
                        strNewControlValue = ""
                    End If

                    If strCurrentControlValue.Length > 0 Then
                        strCurrentControlValue = Format(CDate(strCurrentControlValue), "HH:mm")
                    Else
                        strCurrentControlValue = ""
                    End If
                End If

                ' Only fields whose role is not K, KA or A can appear among the changed columns in
                ' SET.
                If Not arrField(1).Equals("K") And Not arrField(1).Equals("KA") And Not arrField(1).Equals("A") Then

                    If arrField(2).ToUpper() = "V" Or arrField(2).ToUpper() = "D" Or
                        arrField(2).ToUpper() = "T" Or arrField(2).ToUpper() = "DT" Then

                        ' Text-like columns are written only when the text differs, and a newly
                        ' emptied control writes NULL.
                        If Not strNewControlValue.Equals(strCurrentControlValue) Then
                            strFields.Append(arrField(0)).Append(" = ")
                            If strNewControlValue.Length = 0 Then
                                strFields.Append("NULL,")
                            Else
                                strFields.Append("'").Append(strNewControlValue.Replace("'", "''"))
                                strFields.Append("'").Append(",")
                            End If
                        End If
                    ElseIf arrField(2).ToUpper() = "N" Or arrField(2).ToUpper().Equals("NC") Then

                        ' Numbers are compared by value, not by text, so "5" and "5.00" count as
                        ' the same. For NC the control value is divided by 100 before the
                        ' comparison, because the control shows the stored value times 100: a
                        ' control "1550" against a cell "15.5" is not a change. Both sides empty
                        ' means no change.
                        If strNewControlValue.Length = 0 And strCurrentControlValue.Length > 0 Then
                            strFields.Append(arrField(0)).Append(" = NULL,")
                        ElseIf strNewControlValue.Length > 0 And strCurrentControlValue.Length = 0 Then
                            strFields.Append(arrField(0)).Append(" = ")
                            If arrField(2).ToUpper().Equals("NC") Then
                                strFields.Append((CType(strNewControlValue, Double) / 100).ToString(CultureInfo.InvariantCulture))
                            Else
                                strFields.Append(NumericLiteral(strNewControlValue.Replace(",", "")))
                            End If
                            strFields.Append(",")
                        ElseIf strNewControlValue.Length > 0 And strCurrentControlValue.Length > 0 Then
                            'Se compara si es número
                            If (arrField(2).ToUpper().Equals("NC") And Not CType(strNewControlValue, Double) / 100 = CType(strCurrentControlValue, Double)) Then
                                strFields.Append(arrField(0)).Append(" = ")
                                strFields.Append((CType(strNewControlValue, Double) / 100).ToString(CultureInfo.InvariantCulture))
                                strFields.Append(",")
                            ElseIf (arrField(2).ToUpper().Equals("N")) And (Not CType(strNewControlValue, Double) = CType(strCurrentControlValue, Double)) Then
                                strFields.Append(arrField(0)).Append(" = ")
                                strFields.Append(NumericLiteral(strNewControlValue.Replace(",", "")))
                                strFields.Append(",")
                            End If
                        End If
                    End If

                ElseIf arrField(1).Equals("K") Or arrField(1).Equals("KA") Then
                    ' Key columns go into the WHERE clause, each followed by " AND ", with the
                    ' value taken from the grid cell, so the row is found by the key it was loaded
                    ' with.
                    strWhere.Append(arrField(0)).Append(" = ")
                    If arrField(2).ToUpper() = "V" Or arrField(2).ToUpper() = "D" Or arrField(2).ToUpper() = "T" Then
                        ' Date and time keys use the cell text after the conversion above
                        ' (yyyyMMdd or HH:mm); other type codes are written as they are, with
                        ' quotes doubled.
                        strWhere.Append("'").Append(strCurrentControlValue.Replace("'", "''")).Append("'")
                    ElseIf arrField(2).ToUpper() = "N" Then
                        strWhere.Append(NumericLiteral(strCurrentControlValue.Replace(",", "")))
                    End If
                    strWhere.Append(" AND ")
                ElseIf arrField(1).Equals("A") Then
                    ' Each A assignment is added after the changed columns with a comma of its
                    ' own. The trim below turns the last comma into a blank.
                    strQuery.Append(arrField(0))
                    strQuery.Append(" = '").Append(strNewControlValue.Replace("'", "''")).Append("',")
                End If
            Next

            ' A-role columns are added only when some other column changed; on their own they
            ' never cause an update.
            If strFields.Length > 0 Then

                If strQuery.Length > 0 Then
                    strFields.Append(strQuery.ToString())
                End If

                ' The inserts at position 0 run in reverse order, so the text reads "UPDATE table
                ' SET ".
                strFields.Insert(0, " SET ")
                strFields.Insert(0, strTableName)
                strFields.Insert(0, "UPDATE ")
                ' Only the last character is replaced, so "a = 'x',b = NULL," becomes "a = 'x',b =
                ' NULL ".
                strFields.Replace(",", " ", strFields.Length - 1, 1)
                ' Removes the final " AND " left by the key loop, so " WHERE Id = 5 AND " becomes
                ' " WHERE Id = 5".
                strWhere.Replace(" AND ", "", strWhere.Length - 5, 5)
                strFields.Append(strWhere)
                Dim rowsAffected As Integer = 0
                rowsAffected = SqlHelper.ExecuteNonQuery(Conn, CommandType.Text, strFields.ToString())
                ' The grid row is copied from the controls only when the database reports at least
                ' one affected row.
                If rowsAffected > 0 Then
                    UpdateGridRow(dgData, fields, frmForm)
                    dgData.CurrentRow.Selected = True
                End If
                MessageBox.Show("Información guardada correctamente.", Empresa, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("Debe hacer algún cambio antes de actualizar el registro", Empresa, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        Catch ex As Exception
            ' Unlike the other methods, the rethrown message also carries the stack trace text.
            Throw New Exception(ex.Message + ex.StackTrace, ex.InnerException)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the control values back into the grid's current row, by column name, after a
    ''' successful update. Fields with role K, KF or KA are skipped here, with the role compared
    ''' case-insensitively, so the key cells keep their values. Nothing happens when the grid has no
    ''' rows or the dictionary is empty.
    ''' </summary>
    Public Shared Sub UpdateGridRow(ByVal dgData As DataGridView, ByVal fields As Dictionary(Of String, String()), ByVal frmForm As Object)
        If dgData.RowCount > 0 And fields.Count > 0 Then

            Dim strTypeControl As String = String.Empty
            Dim strValue As String = String.Empty

            For Each item As String In fields.Keys
                Dim arrField() As String = fields.Item(item)
                If Not arrField(1).ToUpper().Equals("K") And Not arrField(1).ToUpper().Equals("KF") And Not arrField(1).ToUpper().Equals("KA") Then
                    strTypeControl = frmForm.Controls(item).ToString.ToLower()

                    ' "numbartextbox" also contains "textbox", so number boxes enter this branch
                    ' and are handled by the inner ElseIf; the NC test comes first and only
                    ' applies to non-empty text.
                    If strTypeControl.IndexOf("textbox") >= 0 Or strTypeControl.IndexOf("maskededit") >= 0 Then
                        If arrField(2).Equals("NC") AndAlso frmForm.Controls(item).Text.Trim().Length > 0 Then
                            ' The division gives the stored form, so "1550" is shown in the grid
                            ' as 15.5, converted to text with the current culture.
                            strValue = CType(frmForm.Controls(item).Text.Trim(), Double) / 100
                        ElseIf strTypeControl.IndexOf("numbartextbox") >= 0 Then
                            strValue = frmForm.Controls(item).Value.ToString()
                        Else
                            strValue = frmForm.Controls(item).Text.Trim()
                        End If
                    ElseIf strTypeControl.IndexOf("combobox") >= 0 Or strTypeControl.IndexOf("listbox") >= 0 Then
                        strValue = CType(frmForm.Controls(item), System.Windows.Forms.ListControl).SelectedValue.ToString().Trim()

                    ElseIf strTypeControl.IndexOf("groupbox") >= 0 Then
                        strValue = String.Empty

                        For i As Integer = 0 To frmForm.Controls(item).Controls.Count - 1
                            If CType(frmForm.Controls(item).Controls(i), RadioButton).Checked Then
                                strValue = CType(frmForm.Controls(item).Controls(i), RadioButton).Tag
                                If String.IsNullOrEmpty(strValue) Then
                                    strValue = CType(frmForm.Controls(item).Controls(i), RadioButton).Name
                                End If
                            End If
                        Next
                    ElseIf strTypeControl.IndexOf("raddatetimepicker") >= 0 Then
                        ' The picker's DateTime is turned into text with the current culture,
                        ' which may differ from the shape the grid loaded.
                        strValue = CType(frmForm.Controls(item), RadDateTimePicker).Value
                    ElseIf strTypeControl.IndexOf("numericupdown") >= 0 Then
                        strValue = CType(frmForm.Controls(item), NumericUpDown).Value
                    End If

                    ' Strips thousands separators from N values, so "1,234.50" becomes "1234.50".
                    If arrField(2).ToUpper().Equals("N") Then
                        strValue = strValue.Replace(",", "")
                    End If

                    ' The trimmed text of a blank date mask is "/  /", so it becomes an empty
                    ' cell.
                    If strValue = "/  /" Then
                        strValue = ""
                    End If

                    ' A blank time mask trims to ":" and is shown as "00:00".
                    If strValue = ":" Then
                        strValue = "00:00"
                    End If

                    ' The cell is found by its column's name in the row: under Mono a row bound after an
                    ' unbound designer column does not hold its cells at the columns' indexes.
                    dgData.CurrentRow.Cells(arrField(0)).Value = strValue.Replace("$", "")
                End If

            Next
        End If

    End Sub

    ''' <summary>
    ''' Loads the current grid row into the controls, the reverse of UpdateGridRow. Each cell is
    ''' found by the column name in arrField(0). Controls with role K or KF are disabled so their
    ''' key cannot be edited; AddItem enables them again.
    ''' </summary>
    Public Shared Sub FillControlsOnSelectRow(ByVal dg As DataGridView, ByVal fields As Dictionary(Of String, String()), ByVal frm As Object)
        Dim strTypeControl As String = String.Empty
        Dim strValue As String = String.Empty
        Dim strValueRBtn As String = String.Empty
        ' The grid must have a current cell; its row index is used for every field.
        Dim rowIndex As Integer = dg.CurrentCell.RowIndex


        For Each item As String In fields.Keys
            Dim arrField() As String = fields.Item(item)

            strTypeControl = frm.Controls(item).ToString.ToLower()
            ' A DBNull cell becomes "" through ToString; a cell whose Value is Nothing throws
            ' here.
            strValue = dg.Rows(rowIndex).Cells(arrField(0)).Value.ToString()

            If IsNothing(strValue) Then
                strValue = ""
            End If

            If strTypeControl.IndexOf("combobox") >= 0 Or strTypeControl.IndexOf("listbox") >= 0 Then
                ' The list must hold an item whose value equals the cell text for the selection to
                ' match; the text is given in the type of the list's key, since Mono does not convert it.
                Dim lista As ListControl = CType(frm.Controls(item), ListControl)
                Dim tabla As DataTable = TryCast(lista.DataSource, DataTable)
                ' For example, a cell "3" becomes the Integer 3 when the key column is Int32, so
                ' it equals the list's value. The conversion is skipped when the list is not bound
                ' to a DataTable or when the text is empty.
                lista.SelectedValue = If(tabla Is Nothing OrElse strValue = "", CObj(strValue), Convert.ChangeType(strValue, tabla.Columns(lista.ValueMember).DataType))
            ElseIf strTypeControl.IndexOf("raddatetimepicker") >= 0 And Not strValue = "" Then
                ' An empty cell leaves the picker's current date unchanged, because the string is
                ' converted only when there is one.
                frm.Controls(item).value = strValue
            ElseIf strTypeControl.IndexOf("groupbox") >= 0 Then

                For i As Integer = 0 To frm.Controls(item).Controls.Count - 1
                    ' A radio without a Tag is matched only by its Name.
                    If Not IsNothing(CType(frm.Controls(item).Controls(i), RadioButton).Tag) Then
                        strValueRBtn = CType(frm.Controls(item).Controls(i), RadioButton).Tag
                    Else
                        strValueRBtn = String.Empty
                    End If

                    ' The matching radio is checked, and WinForms unchecks its siblings in the
                    ' same container; when no radio matches, the group keeps its previous
                    ' selection.
                    If CType(frm.Controls(item).Controls(i), RadioButton).Name.Equals(strValue) Or strValueRBtn.Equals(strValue) Then
                        CType(frm.Controls(item).Controls(i), RadioButton).Checked = True
                    End If
                Next
            ElseIf strTypeControl.IndexOf("numbartextbox") >= 0 Then
                frm.Controls(item).Value = strValue

            ElseIf arrField(2).Equals("NC") And Not strValue.Length = 0 Then
                ' The reverse of the division by 100 used when saving: a stored 15.5 is shown as
                ' "1550". This branch is reached only for controls that are not lists, pickers,
                ' group boxes or number boxes.
                frm.Controls(item).Text = CType(strValue, Double) * 100
            Else
                frm.Controls(item).Text = strValue
            End If

            If arrField(1).Equals("K") Or arrField(1).Equals("KF") Then
                frm.Controls(item).Enabled = False
            End If

        Next
    End Sub

    ''' <summary>
    ''' Clears the controls for a new item: the reverse of FillControlsOnSelectRow. The key controls
    ''' it disabled are enabled again, and the grid loses its selection, so DeleteItem finds no row.
    ''' </summary>
    Public Shared Sub AddItem(ByVal dg As DataGridView, ByVal fields As Dictionary(Of String, String()), ByVal frm As Object)
        Dim strTypeControl As String = String.Empty

        ' Clearing the selection makes CurrentRow.Selected False, which DeleteItem checks before
        ' it does anything.
        dg.ClearSelection()
        For Each item As String In fields.Keys
            Dim arrField() As String = fields.Item(item)
            strTypeControl = frm.Controls(item).ToString.ToLower()

            If strTypeControl.IndexOf("combobox") >= 0 Or strTypeControl.IndexOf("listbox") >= 0 Then
                ' A list goes back to its first row, the placeholder the Fill methods put first
                ' ("0", "..Pais.."); an empty list has none.
                CType(frm.Controls(item), ListControl).SelectedIndex = If(frm.Controls(item).Items.Count > 0, 0, -1)
            ElseIf strTypeControl.IndexOf("raddatetimepicker") >= 0 Then
                ' A date picker cannot be empty, so it is reset to today's date.
                frm.Controls(item).Value = Date.Today
            ElseIf strTypeControl.IndexOf("groupbox") >= 0 Then
                For i As Integer = 0 To frm.Controls(item).Controls.Count - 1
                    CType(frm.Controls(item).Controls(i), RadioButton).Checked = False
                Next
            ElseIf strTypeControl.IndexOf("numbartextbox") >= 0 Then
                frm.Controls(item).Value = 0
            ElseIf strTypeControl.IndexOf("numericupdown") >= 0 Then
                ' NumericUpDown rejects values outside Minimum..Maximum, so Minimum is always a
                ' valid reset value.
                CType(frm.Controls(item), NumericUpDown).Value = CType(frm.Controls(item), NumericUpDown).Minimum
            Else
                frm.Controls(item).Text = String.Empty
            End If

            ' Enables the key controls again so a new key can be typed; FillControlsOnSelectRow
            ' disables them.
            If arrField(1).Equals("K") Or arrField(1).Equals("KF") Then
                frm.Controls(item).Enabled = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Deletes the selected grid row from the table after the user confirms, and returns 1. When no
    ''' row is selected, or the user answers No, the function ends without a Return, so it gives 0,
    ''' the default for Integer. Errors are shown in a box and also give 0, so callers receive no
    ''' exception.
    ''' </summary>
    Public Shared Function DeleteItem(ByVal dgData As DataGridView, ByVal fields As Dictionary(Of String, String()),
                                      ByVal strTableName As String, ByVal Conn As SqlConnection, Empresa As String) As Integer
        Try
            ' AndAlso keeps CurrentRow from being read when the grid is empty.
            If dgData.RowCount > 0 AndAlso dgData.CurrentRow.Selected Then
                Dim result As MsgBoxResult = MsgBox("Está seguro de eliminar este registro?", vbYesNo, "Eliminar")

                If result.Equals(MsgBoxResult.Yes) Then
                    Dim strValue As String = String.Empty
                    Dim strQuery As New StringBuilder("DELETE FROM ")
                    Dim strQueryDel As New StringBuilder
                    Dim strWhere As New StringBuilder()
                    strQuery.Append(strTableName).Append(" WHERE ")
                    Dim rowIndex As Integer = dgData.CurrentCell.RowIndex

                    For Each item As String In fields.Keys
                        Dim arrField() As String = fields.Item(item)
                        ' Every field's cell is read, not only the key fields, so every column
                        ' named in fields must exist in the grid.
                        strValue = dgData.Rows(rowIndex).Cells(arrField(0)).Value.ToString()
                        'La condición where se arma usando campos llave y para el campo de borrado con vigencia únicamente
                        If arrField(1).Equals("K") Or arrField(1).Equals("KA") Then 'Llaves y vigencia son campos del where
                            strWhere.Append(arrField(0)).Append(" = ")
                            If arrField(2).ToUpper() = "V" Or arrField(2).ToUpper() = "D" Or arrField(2).ToUpper() = "T" Then
                                strWhere.Append("'").Append(strValue.Replace("'", "''")).Append("'")
                            ElseIf arrField(2).ToUpper().Equals("N") Or arrField(2).ToUpper().Equals("NC") Then
                                ' NC keys are not divided here because the cell already holds the
                                ' stored value; commas are not stripped, so a cell shown with
                                ' thousands separators makes NumericLiteral throw.
                                strWhere.Append(NumericLiteral(strValue))
                            End If
                            strWhere.Append(" AND ")
                        ElseIf arrField(1).Equals("A") Then 'Campo para borrado afecta también set de la actualización  
                            If arrField(2).ToUpper() = "V" Then
                                strQueryDel.Append(arrField(0)).Append(" = '")
                                strQueryDel.Append(strValue.Replace("'", "''")).Append("',")
                            End If
                        End If
                    Next

                    strWhere.Replace(" AND ", "", strWhere.Length - 5, 5)
                    ' When the fields include A-role text columns, an UPDATE that writes the
                    ' grid's values to those columns runs first in the same batch, for example
                    ' "UPDATE T SET U = 'x' WHERE Id = 5;DELETE FROM T WHERE Id = 5".
                    If strQueryDel.Length > 0 Then
                        strQueryDel.Replace(",", " ", strQueryDel.Length - 1, 1)
                        strQueryDel.Insert(0, "UPDATE " & strTableName & " SET ")
                        strQueryDel.Append(" WHERE ").Append(strWhere).Append(";")
                        strQuery.Insert(0, strQueryDel)
                    End If

                    strQuery.Append(strWhere)
                    ' The UPDATE and the DELETE are sent as one command text, separated by ";".
                    SqlHelper.ExecuteNonQuery(Conn, CommandType.Text, strQuery.ToString())
                    ' The row leaves the grid only after ExecuteNonQuery has returned; if the
                    ' database throws, the grid keeps the row.
                    dgData.Rows.Remove(dgData.CurrentRow)

                    If dgData.RowCount > 0 Then
                        dgData.CurrentRow.Selected = True
                        ' The controls are looked up on dgData.Parent, so the grid must sit
                        ' directly on the container that holds the field controls.
                        FillControlsOnSelectRow(dgData, fields, dgData.Parent)
                    End If

                    Return 1

                End If
            End If

        Catch ex As Exception
            ' The error is shown with Empresa as the caption and not rethrown, unlike the other
            ' methods in this class.
            ShowErrorMessage(ex.Message, Empresa)
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' The TipoComprobante values as the Facturas rows hold them.
    ''' </summary>
    Public NotInheritable Class TiposComprobante
        Public Const Ingreso As String = "ingreso"
    End Class

End Class
