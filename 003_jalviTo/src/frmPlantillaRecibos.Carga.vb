' Edits a payroll receipt template. The form sums the perception, other-payment and deduction
' grids into totals, net pay and an amount-in-words label, and looks up perception types in
' NOMINA_TipoPercepcion. When focus enters the perception-type box and it already holds text, a
' filtered list of types appears. Pressing Enter in that box loads one type by exact key into a
' six-slot string array, which fills the description label and the key box. On load the form sets
' the company id, recomputes the totals and then clicks the clear button, in that order.
Imports System.Data.SqlClient
Imports ClassDatos.datos
Imports System.Text

Partial Public Class frmPlantillaRecibos
    Inherits Telerik.WinControls.UI.ShapedForm

    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents lblClavePercepcion As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents dgTipoOtroPago As System.Windows.Forms.DataGridView
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents lblSubsidioCausado As System.Windows.Forms.Label

    ''' <summary>
    ''' Upper bound 5 gives six slots each. arrPercepciones is replaced as a whole by the array that
    ''' fnDatosPercepcion returns.
    ''' </summary>
    Public arrPercepciones(5) As String
    Public arrDeducciones(5) As String
    Public arrOtroPago(5) As String

    Public Sub New()
        ' The rounded shape is assigned before InitializeComponent builds the controls.
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Recomputes every total from the current grid rows and rewrites the summary boxes. A cell
    ''' whose text is not numeric makes CDbl throw, and nothing here catches it.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim TotalRecibos As Double = 0
        Dim TotalISR As Double = 0
        Dim TotalDeduccion As Double = 0
        Dim ImporteSubsidio As Double = 0
        Dim TotalNetoRecibo As Double = 0
        Dim ImporteOtroPAgo As Double = 0
        'Percepciones
        For x As Integer = 0 To dgDetallePercepcion.Rows.Count - 1
            TotalRecibos += CDbl(dgDetallePercepcion.Rows(x).Cells("clImportePercepcionGravado").Value) + CDbl(dgDetallePercepcion.Rows(x).Cells("clImportePercepcionExento").Value)
        Next
        'Otro Pago
        For a As Integer = 0 To dgDetalleOtroPago.Rows.Count - 1
            ImporteOtroPAgo += CDbl(dgDetalleOtroPago.Rows(a).Cells("clImporteOtroPago").Value)
        Next

        For z As Integer = 0 To dgDetalleDeduccion.Rows.Count - 1
            TotalDeduccion += CDbl(dgDetalleDeduccion.Rows(z).Cells("clImporteDeduccionGravado").Value) + CDbl(dgDetalleDeduccion.Rows(z).Cells("clImporteDeduccionExento").Value)
            ' Rows keyed "002" count toward both TotalDeduccion and TotalISR. ISR is therefore a
            ' subset of the deductions, not an extra amount.
            If dgDetalleDeduccion.Rows(z).Cells("clClaveDeduccion").Value = "002" Then
                TotalISR += CDbl(dgDetalleDeduccion.Rows(z).Cells("clImporteDeduccionGravado").Value) + CDbl(dgDetalleDeduccion.Rows(z).Cells("clImporteDeduccionExento").Value)
            End If

        Next
        ' For example, perceptions 1000, deductions 150 and other payments 50 give a net of 1000 -
        ' 150 + 50 = 900.
        TotalNetoRecibo = TotalRecibos - TotalDeduccion + ImporteOtroPAgo
        txtTotalPercepciones.Text = Format(TotalRecibos, "c")
        txtTotalDeducciones.Text = Format(TotalDeduccion, "c")
        txtTotalISR.Text = Format(TotalISR, "c")
        txtNetoCobrar.Text = Format(TotalNetoRecibo, "c")
        txtTotalOtroPago.Text = Format(ImporteOtroPAgo, "c")

        'importe con letra
        Dim Numalet As New Numalet
        Numalet.MascaraSalidaDecimal = "00/100 M.N."
        Numalet.SeparadorDecimalSalida = "PESOS "
        ' The net amount is read back from its currency text by stripping "$" and ","; for example
        ' "$1,234.50" becomes 1234.5. This relies on the "c" format producing those symbols in the
        ' current culture.
        lblCantidadLetras.Text = Numalet.ToCustomCardinal(CDbl(txtNetoCobrar.Text.Replace("$", "").Replace(",", ""))).ToUpper
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
    Private Sub frmRecibosNomina_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        ActualizaTotal()
        btnLimpiar.PerformClick()
        txtNombrePlantilla.Focus()
    End Sub


    Private Sub txtTipoPercepcion_Enter(sender As Object, e As EventArgs) Handles txtTipoPercepcion.Enter
        ' This runs when focus enters the box, not on a key press. The list is shown and refreshed
        ' only if the box already has text.
        If txtTipoPercepcion.Text.Length > 0 Then
            dgTipoPercepcion.Visible = True
            BuscarPercepciones()
        Else
            dgTipoPercepcion.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills dgTipoPercepcion with the types whose key or description contains the typed text,
    ''' leaving out keys 019 and 014. Single quotes are doubled so the text stays inside the SQL
    ''' literal.
    ''' </summary>
    Private Sub BuscarPercepciones()
        Using cnPercepcion = New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sbBusquedadpercepcion As New StringBuilder
                sbBusquedadpercepcion.Append("SELECT idTipoPercepcion,ClaveTipoPercepcion,isNull(ClavePercepcion,ClaveTipoPercepcion) as ClavePercepcion,TipoPercepcion  ")
                sbBusquedadpercepcion.Append("FROM NOMINA_TipoPercepcion ")
                sbBusquedadpercepcion.Append(" Where ClaveTipoPercepcion not in ('019', '014') ")
                If txtTipoPercepcion.Text.Trim.Length > 0 Then
                    sbBusquedadpercepcion.Append(" and (ClaveTipoPercepcion like '%").Append(txtTipoPercepcion.Text.Trim.Replace("'", "''")).Append("%' ")
                    sbBusquedadpercepcion.Append(" Or  TipoPercepcion like '%").Append(txtTipoPercepcion.Text.Trim.Replace("'", "''")).Append("%') ")
                End If
                sbBusquedadpercepcion.Append(" ORDER BY ClaveTipoPercepcion")
                ' The column setup that follows assumes the result keeps the four column names
                ' selected above.
                dgTipoPercepcion.DataSource = LoadDataSet(sbBusquedadpercepcion.ToString, cnPercepcion)
                dgTipoPercepcion.Columns("TipoPercepcion").Width = 250
                dgTipoPercepcion.Columns("idTipoPercepcion").Visible = False
                dgTipoPercepcion.Columns("TipoPercepcion").HeaderText = "Concepto percepción"
                dgTipoPercepcion.Columns("ClaveTipoPercepcion").HeaderText = "Tipo"
                dgTipoPercepcion.Columns("ClavePercepcion").HeaderText = "Clave"
                dgTipoPercepcion.ClearSelection()
                sbBusquedadpercepcion = Nothing
            Catch ex As Exception
                ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The Finally block restores the hand cursor even when the query fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Despite its name, this handler listens to txtTipoPercepcion. The description label is
    ''' overwritten even when the lookup finds nothing. An empty slot 0 means no match, and focus
    ''' then stays in place.
    ''' </summary>
    Private Sub txtClavePercepcion_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTipoPercepcion.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            arrPercepciones = fnDatosPercepcion(txtTipoPercepcion.Text)
            lblTipoPercepcion.Text = arrPercepciones(3)
            If arrPercepciones(0) <> "" Then
                txtClavePercepcion.Text = arrPercepciones(2)
                txtClavePercepcion.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns slot 0 as the id, slot 1 as the type key, slot 2 as the perception key (falling back
    ''' to the type key when it is null) and slot 3 as the description; slots 4 and 5 stay empty.
    ''' Every slot is pre-filled with "", and exceptions are swallowed, so a failed or empty lookup
    ''' returns six empty strings. Only the first matching row is used.
    ''' </summary>
    Private Function fnDatosPercepcion(ByVal clave As String) As String()
        Dim arrT(5) As String
        Using Cn As New SqlConnection(StringConection)
            Try
                For x As Integer = 0 To 5
                    arrT(x) = ""
                Next
                Using Cmd As New SqlCommand
                    With Cmd
                        .CommandType = CommandType.Text
                        .CommandText = "SELECT idTipoPercepcion,ClaveTipoPercepcion,isnull(ClavePercepcion,ClaveTipoPercepcion) as ClavePercepcion,TipoPercepcion FROM NOMINA_TipoPercepcion WHERE ClaveTipoPercepcion = @Clave  "
                        .Parameters.AddWithValue("@Clave", clave)
                        .Connection = Cn
                        .Connection.Open()
                        Using dr As SqlDataReader = .ExecuteReader
                            ' Read is called before HasRows, so when no row matches the slots are
                            ' left as empty strings.
                            dr.Read()
                            If dr.HasRows Then
                                arrT(0) = dr.Item("idTipoPercepcion")
                                arrT(1) = dr.Item("ClaveTipoPercepcion")
                                arrT(2) = dr.Item("ClavePercepcion")
                                arrT(3) = dr.Item("TipoPercepcion")
                                arrT(4) = ""
                                lblTipoPercepcion.Text = arrT(3)
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception

            Finally
                If Cn.State = ConnectionState.Open Then Cn.Close()
            End Try
        End Using
        Return arrT
    End Function

    ''' <summary>
    ''' Each key in either amount box is passed to NumConFracTextBox, and Enter then adds the row
    ''' through btnAgregarPercepciones.
    ''' </summary>
    Private Sub txtImportePercepcion_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtImporteGravadoPercepcion.KeyPress, txtImporteExentoPercepcion.KeyPress
        NumConFracTextBox(sender, e)
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            btnAgregarPercepciones.PerformClick()
        End If

    End Sub

End Class
