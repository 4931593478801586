' Shared helpers for WinForms data-entry screens that edit SQL Server tables row by row from a
' DataGridView. A field map (control name mapped to column, role, type code and tab page) drives
' UpdateItemLocal and DeleteItemLocal, which build parameterized UPDATE/DELETE text through
' AgregarParametro and run it through EjecutarComando. After a successful update,
' UpdateGridRowLocal copies the control values back into the grid row. The rest covers combo box
' autocomplete loading, a decimal keypress filter, XmlEnum name lookup, the company header text,
' numeric format strings, Base64 conversions, random folios and small code-to-text maps. The
' module fields DatosEmpresa, ContaConfiguracion and StringConection are shared state and must be
' filled before the routines that read them run.
Imports Telerik.WinControls
Imports Telerik.WinControls.UI
Imports System.Data.SqlClient
Imports System.IO
Imports jalviTo.ClassCFDi
Imports ClassCFDi_RALNEZO_V32.ComprobanteFiscalDigitalMX
Imports ClassDatos
Imports System.Threading.CancellationToken
Imports System.Xml.Serialization
Imports System.Xml
Imports System.Reflection

Partial Module ModuleGenerales

#Region "Varios"

    ''' <summary>
    ''' Supplies the id, name and alias that MensajeTimbresPrincipal puts in the header text.
    ''' </summary>
    Public DatosEmpresa As TEmpresa
    ''' <summary>
    ''' Read by MensajeTimbresPrincipal (MostrarCantidadTimbres) and by the two format properties
    ''' (DecimalesCantidad, DecimalesPrecio).
    ''' </summary>
    Public ContaConfiguracion As TContaConfiguracion
    ''' <summary>
    ''' LlenaComboBox builds a new connection from this string on each call, while UpdateItemLocal
    ''' and DeleteItemLocal use the connection passed to them.
    ''' </summary>
    Public StringConection As String

    ''' <summary>
    ''' The SAT product key picked in frmClaveProdServ and the unit picked in frmUnidadMedida, read
    ''' back by frmCapturaClaveProdServ and frmCapturaUnidadMedida.
    ''' </summary>
    Public ld_ClaveProdServ As String = ""
    Public ld_idUnidadMedida As String = ""
    Public ld_ClaveUnidadMedida As String = ""

    ''' <summary>
    ''' Each map value is an array: (0) the column name in both grid and table, (1) the role
    ''' ("K"/"KA" key, "A" always-set, anything else editable), (2) the type code V, D, DT, T, N or
    ''' NC, and (3) the tab page holding the control. frmForm must be a TabControl, or the CType
    ''' throws. New values come from the controls and old values from the grid. Only changed
    ''' editable columns go into SET, so nothing runs when nothing changed.
    ''' </summary>
    Public Sub UpdateItemLocal(ByVal dgData As System.Windows.Forms.DataGridView, ByVal fields As Dictionary(Of String, String()), ByVal strTableName As String, ByVal frmForm As Object, ByVal Conn As System.Data.SqlClient.SqlConnection, ByVal Empresa As String)
        Try
            Dim strCommand As System.Text.StringBuilder = New System.Text.StringBuilder()
            Dim strUpdate As System.Text.StringBuilder = New System.Text.StringBuilder(" WHERE ")
            Dim strFields As System.Text.StringBuilder = New System.Text.StringBuilder()
            Dim strValue As String = String.Empty
            Dim strVOValue As String = String.Empty
            Dim strControls As String()
            Dim intRowCurrent As Integer
            Dim ctrForm As System.Windows.Forms.Control
            Dim sqlCmd As New SqlCommand()

            Dim tbContainers As TabControl
            Dim tbPage As TabPage

            ' The current row holds the values as they were before editing; they are both the
            ' baseline for change detection and the source of key values.
            intRowCurrent = dgData.CurrentCell.RowIndex()
            tbContainers = CType(frmForm, TabControl)

            For Each key As String In fields.Keys
                Dim strTipoObjeto As String = ""
                strControls = fields.Item(key)
                'Obtiene el tipo de objeto
                For Each tbPage In tbContainers.TabPages
                    ' Only the page named by element (3) is matched, and tbPage keeps pointing at
                    ' it after Exit For for the later tbPage.Controls(key) reads. The control's
                    ' ToString starts with its full type name, so lower-casing it lets "combobox"
                    ' or "groupbox" be found with IndexOf.
                    For Each ctrForm In tbPage.Controls
                        If strControls(3) = tbPage.Name Then
                            strTipoObjeto = tbPage.Controls(key).ToString().ToLower()
                        End If
                        If strTipoObjeto <> "" Then Exit For
                    Next
                    If strTipoObjeto <> "" Then Exit For
                Next

                ' SelectedValue is the bound value, not the shown text; if nothing is selected it
                ' is Nothing, and the ToString call throws.
                If strTipoObjeto.IndexOf("combobox") >= 0 Or strTipoObjeto.IndexOf("listbox") >= 0 Then
                    strValue = CType(tbPage.Controls(key), System.Windows.Forms.ListControl).SelectedValue.ToString().Trim()
                ElseIf strTipoObjeto.IndexOf("groupbox") >= 0 Then
                    strValue = String.Empty

                    ' The value is the checked radio button's Tag, or its Name when the Tag is
                    ' empty, and stays empty when none is checked. Every child is cast to
                    ' RadioButton, so any other control inside the group box throws
                    ' InvalidCastException.
                    For i As Integer = 0 To tbPage.Controls(key).Controls.Count - 1
                        If CType(tbPage.Controls(key).Controls(i), System.Windows.Forms.RadioButton).Checked Then
                            strValue = CStr(CType(tbPage.Controls(key).Controls(i), System.Windows.Forms.RadioButton).Tag)
                            If String.IsNullOrEmpty(strValue) Then
                                strValue = CType(tbPage.Controls(key).Controls(i), System.Windows.Forms.RadioButton).Name
                            End If
                        End If
                    Next

                Else 'if type textbox, maskedtextbox, datetimepicker, etc
                    strValue = tbPage.Controls(key).Text.Trim()
                End If

                ' A DBNull cell gives "" through ToString, so an empty database value compares as
                ' empty text.
                strVOValue = dgData.Rows(intRowCurrent).Cells(strControls(0)).Value.ToString().Trim

                If IsNothing(strVOValue) Then strVOValue = ""

                ' D values must be exactly 10 characters (a full date such as dd/MM/yyyy);
                ' anything shorter becomes empty and so writes NULL. Both sides are reformatted to
                ' yyyyMMdd, so a different display format alone does not count as a change.
                If strControls(2).ToUpper = "D" Then
                    If strValue.Length = 10 Then
                        strValue = CDate(strValue).ToString("yyyyMMdd")
                    Else
                        strValue = ""
                    End If
                    If strVOValue.Length > 0 Then
                        strVOValue = CDate(strVOValue).ToString("yyyyMMdd")
                    Else
                        strVOValue = ""
                    End If
                End If

                ' DT needs exactly 16 characters (a date plus HH:mm); any other length becomes
                ' empty.
                If strControls(2).ToUpper = "DT" Then
                    If strValue.Length = 16 Then
                        strValue = CDate(strValue).ToString("yyyyMMdd HH:mm")
                    Else
                        strValue = ""
                    End If
                End If

                ' T needs exactly 5 characters (HH:mm); both sides are normalized to HH:mm before
                ' comparing.
                If strControls(2).ToUpper = "T" Then
                    If strValue.Length = 5 Then
                        strValue = CDate(strValue).ToString("HH:mm")
                    Else
                        strValue = ""
                    End If
                    If strVOValue.Length > 0 Then
                        strVOValue = CDate(strVOValue).ToString("HH:mm")
                    Else
                        strVOValue = ""
                    End If
                End If

                ' Editable columns reach SET only when their value differs from the grid's; keys
                ' and A columns are handled in the Else branch.
                If Not ((strControls(1).Equals("K")) Or (strControls(1).Equals("KA")) Or (strControls(1).Equals("A"))) Then

                    If (strControls(2).ToUpper = "V") Or (strControls(2).ToUpper = "D") Or (strControls(2).ToUpper = "T") Or (strControls(2).ToUpper = "DT") Then
                        ' The comparison is plain text. A cleared control writes NULL rather than
                        ' an empty string.
                        If Not strValue.Equals(strVOValue) Then
                            strCommand.Append(strControls(0)).Append(" = ")
                            If strValue.Length = 0 Then
                                strCommand.Append("NULL,")
                            Else
                                strCommand.Append(AgregarParametro(sqlCmd, strValue)).Append(",")
                            End If
                        End If
                    ElseIf (strControls(2).ToUpper = "N") Or (strControls(2).ToUpper = "NC") Then
                        ' N/NC covers three cases: cleared sets NULL, newly filled sets the value,
                        ' and both filled sets it only if the numbers differ. Both empty adds
                        ' nothing.
                        If strValue.Length = 0 And strVOValue.Length > 0 Then
                            strCommand.Append(strControls(0)).Append(" = NULL,")
                        ElseIf strValue.Length > 0 And strVOValue.Length = 0 Then
                            strCommand.Append(strControls(0)).Append(" = ")
                            If strControls(2).ToUpper.Equals("NC") Then
                                ' NC controls hold hundredths: a text of "1550" is stored and
                                ' compared as 15.5, matching the divided value UpdateGridRowLocal
                                ' writes to the grid. CDbl throws on non-numeric text.
                                strCommand.Append(AgregarParametro(sqlCmd, CDbl(strValue) / 100))
                            Else
                                strCommand.Append(AgregarParametro(sqlCmd, CDbl(strValue.Replace(",", ""))))
                            End If
                            strCommand.Append(",")
                        ElseIf strValue.Length > 0 And strVOValue.Length > 0 Then
                            If strControls(2).ToUpper.Equals("NC") And CDbl(strValue) / 100 <> CDbl(strVOValue) Then
                                strCommand.Append(strControls(0)).Append(" = ")
                                strCommand.Append(AgregarParametro(sqlCmd, CDbl(strValue) / 100))
                                strCommand.Append(",")
                            ElseIf strControls(2).ToUpper.Equals("N") And CDbl(strValue) <> CDbl(strVOValue) Then
                                strCommand.Append(strControls(0)).Append(" = ")
                                strCommand.Append(AgregarParametro(sqlCmd, CDbl(strValue.Replace(",", ""))))
                                strCommand.Append(",")
                            End If
                        End If
                    End If

                Else
                    ' Key columns go to WHERE with the grid's old value, so the statement still
                    ' finds the stored row even if the key was edited on screen. Keys never appear
                    ' in SET.
                    If strControls(1).Equals("K") Or strControls(1).Equals("KA") Then

                        strUpdate.Append(strControls(0)).Append(" = ")
                        If (strControls(2).ToUpper = "V") Or (strControls(2).ToUpper = "D") Or (strControls(2).ToUpper = "T") Then
                            strUpdate.Append(AgregarParametro(sqlCmd, strVOValue))
                        ElseIf strControls(2).ToUpper.Equals("N") Then
                            strUpdate.Append(AgregarParametro(sqlCmd, CDec(strVOValue.Replace(",", ""))))
                        End If
                        strUpdate.Append(" AND ")

                    ElseIf strControls(1).Equals("A") Then
                        ' A columns are always written with the control's current value, but only
                        ' when at least one editable column changed.
                        strFields.Append(strControls(0))
                        strFields.Append(" = ").Append(AgregarParametro(sqlCmd, strValue)).Append(",")
                    End If
                End If
            Next

            ' Example: Nombre changed from "Ana" to "Eva" with key Id = 7 gives "UPDATE Clientes
            ' SET Nombre = @p0  WHERE Id = @p1". Parameter numbers follow the order in which the
            ' dictionary yields the fields.
            If strCommand.Length > 0 Then
                If strFields.Length > 0 Then strCommand.Append(strFields.ToString())
                strCommand.Insert(0, " SET ")
                strCommand.Insert(0, strTableName)
                strCommand.Insert(0, "UPDATE ")
                ' Replace is limited to the last character, so only the trailing comma of the SET
                ' list becomes a space.
                strCommand.Replace(",", " ", strCommand.Length - 1, 1)

                ' The search is limited to the last five characters, which drops only the final "
                ' AND " left by the key loop.
                strUpdate.Replace(" AND ", "", strUpdate.Length - 5, 5)
                strCommand.Append(strUpdate)

                sqlCmd.CommandType = CommandType.Text
                sqlCmd.CommandText = strCommand.ToString()
                ' The grid is refreshed only when the database reports a changed row, so the grid
                ' shows only stored values.
                Dim rowsAffected As Integer = EjecutarComando(sqlCmd, Conn)
                If rowsAffected > 0 Then
                    UpdateGridRowLocal(dgData, fields, tbContainers)
                    dgData.CurrentRow.Selected = True
                End If
            End If
        Catch e As Exception
            ' The new exception's message carries the original message and stack trace; its inner
            ' exception is the original's inner, not the original itself.
            Throw New Exception(e.Message & e.StackTrace, e.InnerException)
        End Try
    End Sub

    Private Function AgregarParametro(ByVal sqlCmd As SqlCommand, ByVal value As Object) As String
        Dim nombre As String = "@p" & sqlCmd.Parameters.Count.ToString()
        sqlCmd.Parameters.AddWithValue(nombre, value)
        Return nombre
    End Function

    ''' <summary>
    ''' Opens the connection only if it is not already open, and the Finally closes only what was
    ''' opened here, even when the command throws; a connection the caller opened stays open.
    ''' Returns the affected row count.
    ''' </summary>
    Private Function EjecutarComando(ByVal sqlCmd As SqlCommand, ByVal Conn As SqlConnection) As Integer
        sqlCmd.Connection = Conn
        Dim abrir As Boolean = Conn.State <> ConnectionState.Open
        If abrir Then Conn.Open()
        Try
            Return sqlCmd.ExecuteNonQuery()
        Finally
            If abrir Then Conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Mirrors the control reads in UpdateItemLocal but writes into the current grid row as text.
    ''' It skips key roles (K, KF, KA, compared upper-cased here) and does nothing when the grid or
    ''' the map is empty.
    ''' </summary>
    Public Sub UpdateGridRowLocal(ByVal dgData As System.Windows.Forms.DataGridView, ByVal fields As Dictionary(Of String, String()), ByVal frmForm As Object)
        If dgData.RowCount > 0 And fields.Count > 0 Then
            Dim strRowValue As String = String.Empty
            Dim tbContainers As TabControl = CType(frmForm, TabControl)
            Dim tbPage As TabPage
            Dim ctrForm As System.Windows.Forms.Control

            For Each key As String In fields.Keys
                Dim strControls As String() = fields.Item(key)
                Dim strTipoObjeto As String = ""
                If Not (strControls(1).ToUpper.Equals("K") Or strControls(1).ToUpper.Equals("KF") Or strControls(1).ToUpper.Equals("KA")) Then

                    For Each tbPage In tbContainers.TabPages
                        For Each ctrForm In tbPage.Controls
                            If strControls(3) = tbPage.Name Then
                                strTipoObjeto = tbPage.Controls(key).ToString().ToLower()
                            End If
                            If strTipoObjeto <> "" Then Exit For
                        Next
                        If strTipoObjeto <> "" Then Exit For
                    Next

                    If strTipoObjeto.IndexOf("textbox") >= 0 Or strTipoObjeto.IndexOf("maskededit") >= 0 Then
                        ' NC text is shown as the divided value, so "1550" becomes "15.5", the
                        ' same number UpdateItemLocal stored.
                        If strControls(2).Equals("NC") AndAlso tbPage.Controls(key).Text.Trim().Length > 0 Then
                            strRowValue = (CDbl(tbPage.Controls(key).Text.Trim()) / 100).ToString
                        Else
                            strRowValue = tbPage.Controls(key).Text.Trim()
                        End If
                    ElseIf strTipoObjeto.IndexOf("combobox") >= 0 Or strTipoObjeto.IndexOf("listbox") >= 0 Then
                        strRowValue = CType(tbPage.Controls(key), System.Windows.Forms.ListControl).SelectedValue.ToString().Trim()
                    ElseIf strTipoObjeto.IndexOf("groupbox") >= 0 Then
                        strRowValue = String.Empty
                        For i As Integer = 0 To tbPage.Controls(key).Controls.Count - 1
                            If CType(tbPage.Controls(key).Controls(i), System.Windows.Forms.RadioButton).Checked Then
                                strRowValue = CStr(CType(tbPage.Controls(key).Controls(i), System.Windows.Forms.RadioButton).Tag)
                                If String.IsNullOrEmpty(strRowValue) Then
                                    strRowValue = CType(tbPage.Controls(key).Controls(i), System.Windows.Forms.RadioButton).Name
                                End If
                            End If
                        Next

                    ElseIf strTipoObjeto.IndexOf("numericupdown") >= 0 Then
                        ' NumericUpDown is read from Value rather than Text.
                        strRowValue = CType(tbPage.Controls(key), System.Windows.Forms.NumericUpDown).Value.ToString()
                    Else
                        strRowValue = tbPage.Controls(key).Text.Trim()
                    End If

                    ' Strips thousands separators from N values, so "1,234.50" becomes "1234.50".
                    If strControls(2).ToUpper.Equals("N") Then strRowValue = strRowValue.Replace(",", "")
                    ' The bare separator texts "/  /" and ":" become empty and "00:00" before
                    ' being stored in the cell.
                    If strRowValue = "/  /" Then strRowValue = ""
                    If strRowValue = ":" Then strRowValue = "00:00"
                    ' Every "$" is removed, so currency-formatted text lands in the cell as a
                    ' plain number.
                    dgData.Item(strControls(0), dgData.CurrentRow.Index).Value = strRowValue.Replace("$", "")
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Loads the current grid row into the controls on the pages of a TabControl (the fourth element
    ''' of each field names its page): the reverse of UpdateGridRowLocal.
    ''' </summary>
    Public Sub FillControlsOnSelectRowLocal(ByVal dgData As System.Windows.Forms.DataGridView, ByVal fields As Dictionary(Of String, String()), ByVal frmForm As Object)
        datos.FillControlsOnSelectRow(dgData, fields, New PaginasTab(CType(frmForm, TabControl)))
    End Sub

    ''' <summary>
    ''' Hands the datos routines, which look a field up as frmForm.Controls(name), the control on
    ''' whichever page of a TabControl holds it.
    ''' </summary>
    Public Class PaginasTab
        Private ReadOnly paginas As TabControl
        Public Sub New(ByVal tb As TabControl)
            paginas = tb
        End Sub
        Public ReadOnly Property Controls(ByVal key As String) As Control
            Get
                ' Find with True searches every nested level, so controls inside group boxes or
                ' panels on any page are found; the first match is used. If no control has that
                ' name, the (0) index throws IndexOutOfRangeException.
                Return paginas.Controls.Find(key, True)(0)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Acts only when the grid has rows, the current row is selected and the user answers Yes.
    ''' Returns 1 after deleting and 0 after showing an error. In every other path it also returns
    ''' 0, because the function ends without a Return and Integer defaults to 0.
    ''' </summary>
    Public Function DeleteItemLocal(ByVal dgData As System.Windows.Forms.DataGridView, ByVal fields As Dictionary(Of String, String()), ByVal strTableName As String, ByVal Conn As System.Data.SqlClient.SqlConnection, ByVal Empresa As String) As Integer
        Try
            If dgData.RowCount > 0 Then
                If dgData.CurrentRow.Selected Then
                    Dim result As MsgBoxResult = MsgBox("Está seguro de eliminar este registro?", MsgBoxStyle.YesNo, "Eliminar")
                    If result.Equals(MsgBoxResult.Yes) Then
                        Dim strControls As String()
                        Dim intRowCurrent As Integer
                        Dim strCommand As System.Text.StringBuilder = New System.Text.StringBuilder()
                        Dim strValue As String = String.Empty
                        Dim strCommandUpd As System.Text.StringBuilder = New System.Text.StringBuilder()
                        Dim strCommandUpdWhere As System.Text.StringBuilder = New System.Text.StringBuilder()
                        Dim sqlCmd As New SqlCommand()

                        strCommand.Append("DELETE FROM ").Append(strTableName).Append(" WHERE ")

                        intRowCurrent = dgData.CurrentCell.RowIndex()

                        For Each key As String In fields.Keys
                            strControls = fields.Item(key)

                            ' Values come from the grid row, not from the controls; a DBNull cell
                            ' gives "".
                            strValue = dgData.Rows(intRowCurrent).Cells(strControls(0)).Value.ToString()

                            If strControls(1).Equals("K") Or strControls(1).Equals("KA") Then
                                ' 1 = key / value to search and delete only a register
                                strCommandUpdWhere.Append(strControls(0)).Append(" = ")
                                If strControls(2).ToUpper = "V" Or strControls(2).ToUpper = "D" Or strControls(2).ToUpper = "T" Then
                                    strCommandUpdWhere.Append(AgregarParametro(sqlCmd, strValue))
                                ElseIf strControls(2).ToUpper.Equals("N") Or strControls(2).ToUpper.Equals("NC") Then
                                    strCommandUpdWhere.Append(AgregarParametro(sqlCmd, CDec(strValue.Replace(",", ""))))
                                End If
                                strCommandUpdWhere.Append(" AND ")

                            ElseIf strControls(1).Equals("A") Then
                                ' Only A columns of type V are used: they are set by an UPDATE
                                ' that runs in the same batch just before the DELETE, with the
                                ' same WHERE. Other A types are ignored.
                                If strControls(2).ToUpper = "V" Then
                                    ' A = value to update in row
                                    strCommandUpd.Append(strControls(0)).Append(" = ")
                                    strCommandUpd.Append(AgregarParametro(sqlCmd, strValue)).Append(",")
                                End If
                            End If
                        Next

                        ' Drops the trailing " AND " from the last five characters, as in
                        ' UpdateItemLocal.
                        strCommandUpdWhere.Replace(" AND ", "", strCommandUpdWhere.Length - 5, 5)

                        ' Example with key Id and A column UsuarioBaja: "UPDATE T SET UsuarioBaja
                        ' = @p1  WHERE Id = @p0;DELETE FROM T WHERE Id = @p0". Both statements
                        ' reuse the same WHERE text and therefore the same parameters.
                        If strCommandUpd.Length > 0 Then
                            strCommandUpd.Replace(",", " ", strCommandUpd.Length - 1, 1)
                            strCommandUpd.Insert(0, "UPDATE " & strTableName & " SET ")
                            strCommandUpd.Append(" WHERE ").Append(strCommandUpdWhere).Append(";")
                            strCommand.Insert(0, strCommandUpd)
                        End If
                        strCommand.Append(strCommandUpdWhere)

                        sqlCmd.CommandType = CommandType.Text
                        sqlCmd.CommandText = strCommand.ToString()
                        Dim rowsAffected As Integer = EjecutarComando(sqlCmd, Conn)
                        ' The grid row is removed whatever count the database returns, including
                        ' 0.
                        dgData.Rows.Remove(dgData.CurrentRow)

                        ' Reselects the new current row, so a following delete passes the Selected
                        ' check.
                        If dgData.RowCount > 0 Then
                            dgData.CurrentRow.Selected = True
                        End If

                        Return 1
                    End If
                End If
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, Empresa)
            Return 0
        End Try
    End Function

#End Region

#Region "ComboBoxes"

    ''' <summary>
    ''' The adapter's Fill opens and closes the connection by itself. The combo becomes editable
    ''' with suggestions from a custom source, but this function neither binds the table nor sets
    ''' the custom source; it only returns the table.
    ''' </summary>
    Public Function LlenaComboBox(ByVal Qry As String, ByVal ctrlList As System.Windows.Forms.ComboBox) As DataTable

        Dim tableList As New DataTable()
        Dim sqlConn As New SqlConnection(StringConection)
        Dim sqlCmd As New SqlCommand()
        sqlCmd.Connection = sqlConn
        sqlCmd.CommandText = Qry
        Dim sqlDa As New SqlDataAdapter(sqlCmd)
        sqlDa.Fill(tableList)

        ctrlList.DropDownStyle = ComboBoxStyle.DropDown
        ctrlList.AutoCompleteMode = AutoCompleteMode.Suggest
        ctrlList.AutoCompleteSource = AutoCompleteSource.CustomSource

        Return tableList
    End Function


    Public Function AutoCompleteComboBox(ByVal Qry As String, ByVal ctrlList As System.Windows.Forms.ComboBox) As AutoCompleteStringCollection

        Dim tableList As DataTable = LlenaComboBox(Qry, ctrlList)
        Dim autoList As AutoCompleteStringCollection = New AutoCompleteStringCollection()

        ' Takes the second column (index 1) of every row, so the query must return at least two
        ' columns, or Item(1) throws. Convert.ToString turns DBNull into "".
        For Each dR As DataRow In tableList.Rows
            autoList.Add(Convert.ToString(dR.Item(1)))
        Next

        Return autoList

    End Function

#End Region

#Region "getNumerosTextbox"

    ''' <summary>
    ''' A KeyPress filter that works only by setting e.Handled: True rejects the key. Every path
    ''' returns 0.
    ''' </summary>
    Public Function NumeroDecMasked(ByVal e As KeyPressEventArgs, ByVal Text As TextBox) As Integer

        Dim intLen As Integer
        Dim i As Integer
        Dim cadAux As String
        Dim inicio As Integer
        Dim cantPuntos As Integer
        Dim bPuntoDec As Boolean
        Dim cantDec As Integer
        inicio = 0
        ' The length treats the typed key as appended at the end of the text, whatever the caret
        ' position.
        intLen = Len(Text.Text + e.KeyChar)
        'valida que solo ingrese digitos y el punto decimal pero que pueda borrar con la tecla backspace
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            e.Handled = False
            Return inicio
        Else
            e.Handled = True
        End If

        ' intLen = 1 means the box was empty, so a leading "." is refused and a leading "-" is
        ' accepted.
        If intLen = 1 And e.KeyChar = "." Then
            e.Handled = True 'no puede empezar con . decimal
            Return inicio
        ElseIf intLen = 1 And e.KeyChar = "-" Then
            e.Handled = False 'solo se permite un menos unitario al principio de la cifra
            Return inicio
        ElseIf intLen > 1 And e.KeyChar = "-" Then
            e.Handled = True 'los numeros negativos del - sol podra estar al principio del numero
            Return inicio
        Else
            'ver que solo aya un punto decimal en la cadena
            If Text.SelectedText = "" Then

                ' Runs only when no text is selected. cantDec counts the dot itself plus every
                ' character after it, so cantDec ≥ 4 means a third decimal: "12.34" plus "5"
                ' counts ".", "3", "4", "5" and is refused. A second dot is refused the same way.
                For i = 0 To intLen - 1

                    cadAux = Text.Text() + e.KeyChar

                    If cadAux.Substring(i, 1) = "." Then
                        cantPuntos = cantPuntos + 1
                        bPuntoDec = True
                    End If
                    If bPuntoDec = True Then
                        'para contar cuantos decimales son
                        cantDec = cantDec + 1
                    End If

                    '////No permitir que escriba mas de un punto///////
                    'solo deja comprara 1 punto en el text decimal/////
                    If cantDec >= 4 Or cantPuntos >= 2 Then
                        e.Handled = True
                    End If
                Next
            End If
        End If
    End Function

#End Region

    ''' <summary>
    ''' Extrae solo los numeros de una canena que se envian
    ''' </summary>
    ''' <param name="strCadena"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ExtraerSoloNumerosDeUnaCadena(ByVal strCadena As String)

        Dim i As Integer
        Dim strNumeros As String = ""

        ' Mid is 1-based. Keeps every digit and every "-" in their original order, so "A-12b3"
        ' gives "-123".
        For i = 1 To Len(strCadena)
            If (Mid$(strCadena, i, 1) Like "#") Or (Mid$(strCadena, i, 1) = "-") Then
                strNumeros = strNumeros & Mid$(strCadena, i, 1)
            End If
        Next i
        Return strNumeros
    End Function

#Region "Buscar valor de enumeración asociado"
    ''' <summary>
    ''' Gets value of "Name" property for XmlEnumAttribute of the enum named pEnumVal
    ''' </summary>
    ''' <typeparam name="T">Enumeration type to search</typeparam>
    ''' <param name="pEnumVal">Value of enumeration to search for</param>
    ''' <returns>Value of the Name property for XmlEnumAttribute</returns>
    ''' <remarks></remarks>
    Private Function GetXmlAttrNameFromEnumValue(Of T)(ByVal pEnumVal As T) As String
        'Get type of this enumerated value
        Dim enumType As Type = pEnumVal.GetType()
        'Get info on this specific enumerated member.
        Dim memberName As FieldInfo = enumType.GetField(System.Enum.GetName(GetType(T), pEnumVal))
        'Get the XMLEnumAttribute object in relation to this enumerated member
        Dim attr As XmlEnumAttribute = CType(memberName.GetCustomAttributes(GetType(XmlEnumAttribute), False)(0), XmlEnumAttribute)
        'return the name of the XML enumerator as set in the enumerator's XmlEnumAttribute 
        Return attr.Name
    End Function

    ''' <summary>
    ''' Obtiene el valor (Name) del XmlEnumAttribute para un valor de enumeración dado
    ''' </summary>
    ''' <typeparam name="T">Tipo de enumeración que se desea examinar</typeparam>
    ''' <param name="value">Valor de la enumeración para la cual se desea determinar el valor real para XmlEnumAttribute</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetCode(Of T)(ByVal value As String) As T
        ' Compares each member's XmlEnum Name ignoring case (ordinal) and returns the first match;
        ' for a member tagged XmlEnum("A1"), GetCode(Of E)("a1") returns that member. Any member
        ' checked before the match that lacks an XmlEnumAttribute makes the helper throw on its
        ' (0) index.
        For Each enumValue As Object In System.Enum.GetValues(GetType(T))
            Dim code As T = CType(enumValue, T)
            If GetXmlAttrNameFromEnumValue(Of T)(code).Equals(value, StringComparison.OrdinalIgnoreCase) Then
                Return CType(enumValue, T)
            End If
        Next
        ' Reached only when no member's XmlEnum name matches the value.
        Throw New ArgumentException("No code exists for type " + GetType(T).ToString() + " corresponding to value of " + value)
    End Function

#End Region

    ''' <summary>
    ''' Builds the header line from DatosEmpresa. A demo value of "NO" adds no demo text; any other
    ''' value is shown after "Su Clave DEMO es".
    ''' </summary>
    Public Function MensajeTimbresPrincipal(demo As String) As String
        Dim MensajeDemo As String
        MensajeDemo = demo

        If demo = "NO" Then
            MensajeDemo = ""
        Else
            MensajeDemo = "Su Clave DEMO es " + demo
        End If

        ' The web service is queried for the available count every time the header is built, but
        ' only when MostrarCantidadTimbres is "1".
        If ContaConfiguracion.MostrarCantidadTimbres = "1" Then
            Return DatosEmpresa.idSYBERIA + " - " + DatosEmpresa.Nombre + " - (" + DatosEmpresa.AliasEmpresa + ")        Timbres disponibles: " & fnCantidadTimbresDisponibleWebService() & "        " + MensajeDemo
        Else
            Return DatosEmpresa.idSYBERIA + " - " + DatosEmpresa.Nombre + " - (" + DatosEmpresa.AliasEmpresa + ")        " + MensajeDemo
        End If
    End Function

    ''' <summary>
    ''' The format for quantities, with the decimals the configuration gives (DecimalesCantidad).
    ''' </summary>
    Public ReadOnly Property CantidadCerosParaFormatCantidad As String
        Get
            ' Val reads the leading number of the setting, so an empty or non-numeric value gives
            ' 0 and the format "0". The resulting Double is implicitly converted to the Integer
            ' parameter.
            Return fnCantidadCerosParaFormat(Val(ContaConfiguracion.DecimalesCantidad))
        End Get
    End Property

    ''' <summary>
    ''' The format for unit prices, with the decimals the configuration gives (DecimalesPrecio).
    ''' </summary>
    Public ReadOnly Property CantidadCerosParaFormatPrecio As String
        Get
            Return fnCantidadCerosParaFormat(Val(ContaConfiguracion.DecimalesPrecio))
        End Get
    End Property

    ''' <summary>
    ''' Returns "0" followed by the given number of decimal zeros for 0 through 6; for example 3
    ''' gives "0.000", which formats 123.4 as "123.400". Any other count returns Nothing.
    ''' </summary>
    Public Function fnCantidadCerosParaFormat(Cantidad As Integer) As String
        If Cantidad = 0 Then
            Return "0"
        ElseIf Cantidad = 1 Then
            Return "0.0"
        ElseIf Cantidad = 2 Then
            Return "0.00"
        ElseIf Cantidad = 3 Then
            Return "0.000"
        ElseIf Cantidad = 4 Then
            Return "0.0000"
        ElseIf Cantidad = 5 Then
            Return "0.00000"
        ElseIf Cantidad = 6 Then
            Return "0.000000"
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Encoding file to base64
    ''' </summary>
    ''' <param name="fileName">file name to encode</param>
    ''' <returns></returns>
    Public Function FileToBase64String(fileName As String) As String
        ' Reads the whole file into memory before encoding it.
        Return Convert.ToBase64String(IO.File.ReadAllBytes(fileName))
    End Function

    Public Function stringToBase64String(input As String) As String
        Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(input)
        Return Convert.ToBase64String(byteArray)
    End Function


    ''' <summary>
    ''' Decoding the Base64 text gives back the same bytes, so the result equals the UTF-8 bytes of
    ''' the input.
    ''' </summary>
    Public Function stringToBase64ByteArray(input As String) As Byte()
        Dim byteArray As Byte() = System.Text.Encoding.UTF8.GetBytes(input)
        Dim string64 As String = Convert.ToBase64String(byteArray)
        byteArray = Convert.FromBase64String(string64)
        Return byteArray
    End Function

    ''' <summary>
    ''' FromBase64String throws FormatException when the input is not valid Base64.
    ''' </summary>
    Public Function Base64StringtoString(input As String) As String
        Dim byteArray As Byte() = Convert.FromBase64String(input)
        Return System.Text.Encoding.UTF8.GetString(byteArray)
    End Function

    Public Function CrearFolioAutoFactura() As String
        ' 36 symbols, 26 letters and 10 digits, give 6-character folios.
        Dim _chars As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
        Dim _FolioAF As String
        Dim _MaxSize As Integer = 6
        Dim _rng As System.Security.Cryptography.RandomNumberGenerator = System.Security.Cryptography.RandomNumberGenerator.Create()
        Dim _byte(0) As Byte
        _FolioAF = ""
        While _FolioAF.Length <> _MaxSize
            _rng.GetBytes(_byte)
            'descarta valores que sesgarian la distribucion
            If _byte(0) < 252 Then
                _FolioAF += New String(_chars.ToCharArray(_byte(0) Mod _chars.Length, 1))
            End If
        End While
        Return _FolioAF
    End Function

    ''' <summary>
    ''' The match is exact and case-sensitive, so "Ingreso" or Nothing falls through to the default
    ''' "I".
    ''' </summary>
    Public Function fnGetTipoComprobante33(Tipo As String) As String
        If Tipo = "ingreso" Then Return "I"
        If Tipo = "egreso" Then Return "E"
        If Tipo = "traslado" Then Return "T"
        If Tipo = "pago" Then Return "P"

        Return "I"
    End Function

    ''' <summary>
    ''' Maps the status strings "201" through "205" to cancellation messages; any other status gives
    ''' "".
    ''' </summary>
    Public Function EstatusCFDi(Estatus As String) As String
        If Estatus = "201" Then Return "CFDI cancelado correctamente."
        If Estatus = "202" Then Return "CFDI previamente cancelado."
        If Estatus = "203" Then Return "CFDI no corresponde al emisor."
        If Estatus = "204" Then Return "CFDI no aplicable para cancelación."
        If Estatus = "205" Then Return "CFDI no existe."

        Return ""
    End Function


End Module
