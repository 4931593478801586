''' <summary>
''' Counts cash by denomination on a form. For each of twelve face values, from 1000 down to 0.20, a
''' count box is multiplied by its face value into a private Decimal field and shown in a matching
''' total box. The per-denomination Op methods fill the fields, decimales rewrites every total box
''' as currency text, and suma or Calcular add the twelve fields into the grand total. The key
''' handlers accept only digits and compute one row on Enter, while leaving any count box recomputes
''' all twelve rows, so each count box must hold numeric text before the Op methods run. The print
''' button recomputes everything, stores the counts and totals through a stored procedure and then
''' prints a report fed by another procedure; loading the form runs the clear routine so every box
''' and field starts at zero.
''' </summary>
Public Class Billetes
    ''' <summary>
    ''' Each field holds the money value of one denomination, count times face value. Only its Op
    ''' method writes it, and the clear routine zeroes it; the twelve together are the operands of
    ''' the grand total.
    ''' </summary>
    Private Mil As Decimal
    Private Quinientos As Decimal
    Private Doscientos As Decimal
    Private Cien As Decimal
    Private Cincuenta As Decimal
    Private Veinte As Decimal

    Private Diez As Decimal
    Private Cinco As Decimal
    Private Dos As Decimal
    Private Uno As Decimal
    ''' <summary>
    ''' Cent coins: these receive count × 0.5 and count × 0.2, so 7 coins typed in txtc50 give 3.5.
    ''' </summary>
    Private Ccincuenta As Decimal
    Private Cveinte As Decimal

    ''' <summary>
    ''' Grand total, recomputed from the twelve fields by Calcular or suma and never read back from
    ''' the text boxes.
    ''' </summary>
    Private Total As Decimal

    ''' <summary>
    ''' Adds the current field values, shows the sum and reformats every total box. It does not
    ''' reread the count boxes, so a count typed since the last Op call is not part of the sum.
    ''' </summary>
    Public Sub Calcular()
        Total = Mil + Quinientos + Doscientos + Cien + Cincuenta + Veinte + Diez + Cinco + Dos + Uno + Ccincuenta + Cveinte
        txtTotal.Text = Total
        decimales()
    End Sub

    ''' <summary>
    ''' Same computation as Calcular; the key, leave and clear handlers call this one after
    ''' decimales has already formatted the row boxes.
    ''' </summary>
    Public Sub suma()
        Total = Mil + Quinientos + Doscientos + Cien + Cincuenta + Veinte + Diez + Cinco + Dos + Uno + Ccincuenta + Cveinte
        txtTotal.Text = Total
        decimales()
    End Sub


    ''' <summary>
    ''' Reads the count text with CDbl, multiplies it by the face value and stores the result as
    ''' Decimal. For example, "3" gives 1500, which shows as "1500" until decimales turns it into
    ''' "$1,500.00". The count box needs numeric text here, which is why the callers turn an empty
    ''' box into 0 first.
    ''' </summary>
    Public Sub Opquinientos()
        Quinientos = CDbl(txt500.Text) * 500
        txttotal500.Text = Quinientos
    End Sub

    Public Sub OpMil()
        Mil = CDbl(txt1000.Text) * 1000
        txttotal1000.Text = Mil
    End Sub

    Public Sub OpDoscientos()
        Doscientos = CDbl(txt200.Text) * 200
        txttotal200.Text = Doscientos
    End Sub

    Public Sub OpCien()
        Cien = CDbl(txt100.Text) * 100
        txttotal100.Text = Cien
    End Sub

    Public Sub OpCincuenta()
        Cincuenta = CDbl(txt50.Text) * 50
        txttotal50.Text = Cincuenta
    End Sub

    Public Sub OpVeinte()
        Veinte = CDbl(txt20.Text) * 20
        txttotal20.Text = Veinte
    End Sub

    Public Sub OpDiez()
        Diez = CDbl(txt10.Text) * 10
        txttotal10.Text = Diez
    End Sub

    Public Sub OpCinco()
        Cinco = CDbl(txt5.Text) * 5
        txttotal5.Text = Cinco
    End Sub

    Public Sub OpDos()
        Dos = CDbl(txt2.Text) * 2
        txttotal2.Text = Dos
    End Sub

    Public Sub OpUno()
        Uno = CDbl(txt1.Text) * 1
        txttotal1.Text = Uno
    End Sub

    Public Sub OpCcincuenta()
        ' 0.5 is a Double, so the Double product is converted to Decimal on assignment; 3 coins
        ' give 1.5.
        Ccincuenta = CDbl(txtc50.Text) * 0.5
        txttotalc50.Text = Ccincuenta
    End Sub

    Public Sub OpCVeinte()
        Cveinte = CDbl(txtc20.Text) * 0.2
        txttotalc20.Text = Cveinte
    End Sub


    ''' <summary>
    ''' Sums whatever the fields already hold without reading the count boxes, then runs decimales a
    ''' second time over boxes that Calcular has already formatted.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Calcular()
        decimales()
    End Sub

    ''' <summary>
    ''' Resets the twelve counts, the twelve row totals and the grand total to "0" and zeroes every
    ''' field, so the fields and the boxes agree again.
    ''' </summary>
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        txt1000.Text = "0"
        txt100.Text = "0"
        txt10.Text = "0"
        txt500.Text = "0"
        txt200.Text = "0"
        txt50.Text = "0"
        txt20.Text = "0"
        txt1.Text = "0"
        txt2.Text = "0"
        txtc50.Text = "0"
        txtc20.Text = "0"
        txt5.Text = "0"

        txttotal1000.Text = "0"
        txttotal500.Text = "0"
        txttotal200.Text = "0"
        txttotal100.Text = "0"
        txttotal50.Text = "0"
        txttotal20.Text = "0"
        txttotal10.Text = "0"
        txttotal5.Text = "0"
        txttotal2.Text = "0"
        txttotal1.Text = "0"
        txttotalc50.Text = "0"
        txttotalc20.Text = "0"

        txtTotal.Text = "0"
        Mil = 0 : Quinientos = 0 : Doscientos = 0 : Cien = 0 : Cincuenta = 0 : Veinte = 0
        Diez = 0 : Cinco = 0 : Dos = 0 : Uno = 0 : Ccincuenta = 0 : Cveinte = 0
        ' Formatting zero with "$#,####.00" shows "$.00", because the optional # digits print
        ' nothing for a zero integer part.
        decimales()
        ' Recomputes Total from the zeroed fields, so the grand total box also ends as "$.00";
        ' focus then returns to the first count box.
        suma()
        txt1000.Select()
    End Sub

    Private Sub Billetes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reuses the clear routine so the form opens with every count and total at zero.
        btnLimpiar_Click(btnLimpiar, EventArgs.Empty)
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Rewrites each row total and the grand total as currency text by parsing the box text with
    ''' CDec and applying "$#,####.00": 1500 becomes "$1,500.00" and 3.5 becomes "$3.50". It reads
    ''' the boxes, not the fields, so it must run after the Op methods have written their raw
    ''' numbers.
    ''' </summary>
    Sub decimales()
        txttotal1000.Text = Format(CDec(txttotal1000.Text), "$#,####.00")
        txttotal500.Text = Format(CDec(txttotal500.Text), "$#,####.00")
        txttotal200.Text = Format(CDec(txttotal200.Text), "$#,####.00")
        txttotal100.Text = Format(CDec(txttotal100.Text), "$#,####.00")
        txttotal50.Text = Format(CDec(txttotal50.Text), "$#,####.00")
        txttotal20.Text = Format(CDec(txttotal20.Text), "$#,####.00")
        txttotal10.Text = Format(CDec(txttotal10.Text), "$#,####.00")
        txttotal5.Text = Format(CDec(txttotal5.Text), "$#,####.00")
        txttotal2.Text = Format(CDec(txttotal2.Text), "$#,####.00")
        txttotal1.Text = Format(CDec(txttotal1.Text), "$#,####.00")
        txttotalc50.Text = Format(CDec(txttotalc50.Text), "$#,####.00")
        txttotalc20.Text = Format(CDec(txttotalc20.Text), "$#,####.00")
        txtTotal.Text = Format(CDec(txtTotal.Text), "$#,####.00")
    End Sub


    ''' <summary>
    ''' Tells whether a KeyPress character is a Ctrl+V paste (character 22) whose clipboard text
    ''' holds any non-digit. Any other character gives False, and so does a clipboard that is empty
    ''' or holds only digits.
    ''' </summary>
    Private Function PegadoNoNumerico(ByVal c As Char) As Boolean
        If c <> ChrW(22) Then Return False
        For Each _c As Char In Clipboard.GetText()
            If Not Char.IsDigit(_c) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Digits and control keys such as Backspace go through, Ctrl+V goes through only when the
    ''' clipboard holds only digits, and every other character is dropped. The same pattern repeats
    ''' below for each count box, each with its own Op method.
    ''' </summary>
    Private Sub txt1000_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt1000.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        ' Enter is a control character and passes the first test, so it is swallowed here. A Tab
        ' keystroke moves focus to the next box, which also raises the Leave handler that
        ' recomputes every row.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txt1000.Text <> "" Then
                OpMil()
                decimales()
                suma()
            Else
                ' An empty box becomes "0" through implicit conversion, so that CDbl in OpMil has
                ' a number to read.
                txt1000.Text = 0
                OpMil()
                decimales()
                suma()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same filter and Enter handling as the 1000 box, feeding Opquinientos and then refreshing the
    ''' formatted boxes and the grand total.
    ''' </summary>
    Private Sub txt500_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt500.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txt500.Text <> "" Then
                Opquinientos()
                decimales()
                suma()
            Else
                txt500.Text = 0
                Opquinientos()
                decimales()
                suma()
            End If
        End If
    End Sub

    Private Sub txt200_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt200.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txt200.Text <> "" Then
                OpDoscientos()
                decimales()
                suma()
            Else
                txt200.Text = 0
                OpDoscientos()
                decimales()
                suma()
            End If
        End If
    End Sub

    Private Sub txt100_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt100.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txt100.Text <> "" Then
                OpCien()
                decimales()
                suma()
            Else
                txt100.Text = 0
                OpCien()
                decimales()
                suma()
            End If
        End If
    End Sub

    Private Sub txt50_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt50.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txt50.Text <> "" Then
                OpCincuenta()
                decimales()
                suma()
            Else
                txt50.Text = 0
                OpCincuenta()
                decimales()
                suma()
            End If
        End If
    End Sub

    Private Sub txt20_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt20.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txt20.Text <> "" Then
                OpVeinte()
                decimales()
                suma()
            Else
                txt20.Text = 0
                OpVeinte()
                decimales()
                suma()
            End If
        End If
    End Sub


    Private Sub txt10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt10.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txt10.Text <> "" Then
                OpDiez()
                decimales()
                suma()
            Else
                txt10.Text = 0
                OpDiez()
                decimales()
                suma()
            End If

        End If
    End Sub


    ''' <summary>
    ''' Same pattern for the 5 box; decimales runs before suma, so the row box is formatted before
    ''' the grand total is rewritten and formatted again by suma.
    ''' </summary>
    Private Sub txt5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt5.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txt5.Text <> "" Then
                OpCinco()
                decimales()
                suma()
            Else
                txt5.Text = 0
                OpCinco()
                decimales()
                suma()
            End If
        End If
    End Sub


    Private Sub txt2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt2.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txt2.Text <> "" Then
                OpDos()
                decimales()
                suma()
            Else
                txt2.Text = 0
                OpDos()
                decimales()
                suma()
            End If
        End If
    End Sub

    Private Sub txt1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt1.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txt1.Text <> "" Then
                OpUno()
                decimales()
                suma()
            Else
                txt1.Text = 0
                OpUno()
                decimales()
                suma()
            End If
        End If
    End Sub


    ''' <summary>
    ''' The cent boxes also accept digits only, so a count is always whole coins and the 0.5 or 0.2
    ''' factor in the Op method supplies the fraction.
    ''' </summary>
    Private Sub txtc50_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtc50.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txtc50.Text <> "" Then
                OpCcincuenta()
                decimales()
                suma()
            Else
                txtc50.Text = 0
                OpCcincuenta()
                decimales()
                suma()
            End If

        End If
    End Sub

    Private Sub txtc20_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtc20.KeyPress
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) AndAlso Not PegadoNoNumerico(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
            If txtc20.Text <> "" Then
                OpCVeinte()
                decimales()
                suma()
            Else
                txtc20.Text = 0
                OpCVeinte()
                decimales()
                suma()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Recomputes all twelve rows and the grand total from the boxes first, so the stored and
    ''' printed figures match what is on screen.
    ''' </summary>
    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Opquinientos()
        OpMil()
        OpDoscientos()
        OpCien()
        OpCincuenta()
        OpVeinte()
        OpDiez()
        OpCinco()
        OpDos()
        OpUno()
        OpCcincuenta()
        OpCVeinte()
        decimales()
        suma()
        ' Both the connection and the command are disposed by the Using blocks even if the insert
        ' throws, and the report is printed only after ExecuteNonQuery returns without an
        ' exception.
        Using _Conection As New SqlClient.SqlConnection(StringConection)
            _Conection.Open()

            Using _cmd As SqlClient.SqlCommand = _Conection.CreateCommand
                With _cmd
                    .Connection = _Conection
                    .CommandType = CommandType.StoredProcedure
                    ' A CommandTimeout of 0 lets the insert wait without a time limit.
                    .CommandTimeout = 0
                    .CommandText = "SPInsertBilletes"
                    ' Counts are sent as the raw box text, while totals have "," and "$" removed,
                    ' so "$1,500.00" is sent as "1500.00". Every value is a string, and the server
                    ' converts it to the procedure's parameter type.
                    .Parameters.AddWithValue("@MilCantidad", txt1000.Text)
                    .Parameters.AddWithValue("@MilTotal", txttotal1000.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@QuinientosCantidad", txt500.Text)
                    .Parameters.AddWithValue("@QuinientosTotal", txttotal500.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@DoscientosCantidad", txt200.Text)
                    .Parameters.AddWithValue("@DoscientosTotal", txttotal200.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@CienCantidad", txt100.Text)
                    .Parameters.AddWithValue("@CienTotal", txttotal100.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@CincuentaCantidad", txt50.Text)
                    .Parameters.AddWithValue("@CincuentaTotal", txttotal50.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@VeinteCantidad", txt20.Text)
                    .Parameters.AddWithValue("@VeinteTotal", txttotal20.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@DiezCantidad", txt10.Text)
                    .Parameters.AddWithValue("@DiezTotal", txttotal10.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@CincoCantidad", txt5.Text)
                    .Parameters.AddWithValue("@CincoTotal", txttotal5.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@DosCantidad", txt2.Text)
                    .Parameters.AddWithValue("@DosTotal", txttotal2.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@UnoCantidad", txt1.Text)
                    .Parameters.AddWithValue("@UnoTotal", txttotal1.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@50CtvCantidad", txtc50.Text)
                    .Parameters.AddWithValue("@50CtvTotal", txttotalc50.Text.Replace(",", "").Replace("$", ""))
                    .Parameters.AddWithValue("@20CtvCantidad", txtc20.Text)
                    .Parameters.AddWithValue("@20CtvTotal", txttotalc20.Text.Replace(",", "").Replace("$", ""))
                    .ExecuteNonQuery()
                End With
            End Using
        End Using
        ImprimirBilletes()
    End Sub

    ''' <summary>
    ''' Shared by all twelve count boxes: an emptied box is set back to "0", then every row is
    ''' recomputed, not only the one left, since each Op method reads its own box with CDbl.
    ''' </summary>
    Private Sub txt1000_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt100.Leave, txt1000.Leave, txt200.Leave,
                            txt10.Leave, txt20.Leave, txt50.Leave, txt500.Leave, txtc20.Leave, txtc50.Leave,
                             txt1.Leave, txt2.Leave, txt5.Leave
        Dim _caja As TextBox = TryCast(sender, TextBox)
        If _caja IsNot Nothing AndAlso _caja.Text = "" Then _caja.Text = "0"
        Opquinientos()
        OpMil()
        OpDoscientos()
        OpCien()
        OpCincuenta()
        OpVeinte()
        OpDiez()
        OpCinco()
        OpDos()
        OpUno()
        OpCcincuenta()
        OpCVeinte()
        decimales()
        suma()
    End Sub

    ''' <summary>
    ''' Fetches the report rows from the SPBilletes procedure into a table named "tbl" through the
    ''' helper, binds them to a crBilletes report and sends it to the printer.
    ''' </summary>
    Private Sub ImprimirBilletes()
        Using _Conexion As New SqlClient.SqlConnection(StringConection)
            Dim rd As New CrystalDecisions.CrystalReports.Engine.ReportDocument()
            Dim StrTable(0) As String
            Dim ds As DataSet = New DataSet
            StrTable(0) = "tbl"
            ClassDatos.SqlHelper.FillDataset(_Conexion, CommandType.StoredProcedure, "SPBilletes", ds, StrTable)

            ' The generic ReportDocument created above is disposed and replaced by the typed
            ' report before any data is bound to it.
            rd.Dispose()
            rd = New crBilletes()
            rd.SetDataSource(ds.Tables("tbl"))
            ' One copy, not collated; a start and end page of 0 print every page.
            rd.PrintToPrinter(1, False, 0, 0)

            ' Close and Dispose release the report's resources; the connection is released when
            ' the Using block ends.
            rd.Close()
            rd.Dispose()
            rd = Nothing

        End Using

    End Sub
End Class
