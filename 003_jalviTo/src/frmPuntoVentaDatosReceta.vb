Imports System.Data.SqlClient

''' <summary>
''' Window that collects a doctor and a prescription number for one point-of-sale item and passes
''' them back to the calling frmPuntodeVenta when it is saved.
''' </summary>
Public Class frmPuntoVentaDatosReceta
    Dim vFormPadre As frmPuntodeVenta
    Dim ld_Concepto As String
    Dim ld_idProd As Integer
    ''' <summary>
    ''' Six slots filled by fnDatosDoctorXID: 0 id, 1 name, 2 address, 3 phones, 4 cedula, 5 left
    ''' empty. An empty or "0" id in slot 0 means no doctor is chosen, and the close and save
    ''' handlers test for that.
    ''' </summary>
    Public arrDatosDoctor(5) As String

    ''' <summary>
    ''' The concept text is shown on load, and the parent reference is used on save to hand back the
    ''' doctor id and prescription number.
    ''' </summary>
    Public Sub New(ByVal FormPadre As frmPuntodeVenta, ByVal Concepto As String, ByVal idProd As Integer)

        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2

        vFormPadre = FormPadre
        ld_Concepto = Concepto
        ld_idProd = idProd

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        ' An empty id becomes "0" first because CInt("") throws. The user is asked to confirm only
        ' when the doctor or the prescription number is missing; otherwise the form just closes.
        If arrDatosDoctor(0) = "" Then arrDatosDoctor(0) = "0"
        If CInt(arrDatosDoctor(0)) = 0 Or txtNumeroReceta.Text = "" Then
            If MessageBox.Show("¿Realmente desea cerrar esta pantalla? No se guardará ninguna información.", "Receta.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            Else
                Exit Sub
            End If
        Else
            Me.Close()
        End If

    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        ' Clearing all six slots makes the close and save checks treat the form as having no
        ' doctor again.
        dgDoctores.Visible = False
        txtDoctor.Text = ""
        lblCedula.Text = ""
        lblDireccion.Text = ""
        lblNombreDoctor.Text = ""
        lblTelefono.Text = ""
        For index As Integer = 0 To 5
            arrDatosDoctor(index) = ""
        Next
    End Sub

    Private Sub frmPuntoVentaDatosReceta_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblConcepto.Text = ld_Concepto
        txtDoctor.Select()
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' The parent receives the id and number before the completeness check, so it keeps them
        ' even if the user then declines to close. For example, with a doctor chosen and a blank
        ' number, the parent gets that id and "" and the prompt still appears.
        If arrDatosDoctor(0) = "" Then arrDatosDoctor(0) = "0"
        vFormPadre.vidDoctor = arrDatosDoctor(0)
        vFormPadre.vNumeroReceta = txtNumeroReceta.Text
        If CInt(arrDatosDoctor(0)) = 0 Or txtNumeroReceta.Text = "" Then
            If MessageBox.Show("Infomación incompleta. ¿Realmente desea cerrar esta pantalla?", "Receta.", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            Else
                Exit Sub
            End If
        Else
            Me.Close()
        End If

    End Sub

    Private Sub txtDoctor_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDoctor.Enter
        ' Entering the search box shows the grid and queries with the current text, so an empty
        ' box lists every doctor.
        dgDoctores.Visible = True
        BuscarDoctores()
    End Sub

    Private Sub BuscarDoctores()

        Using Cnt As New SqlConnection(StringConection)
            Try
                Dim strSQL As New System.Text.StringBuilder
                ' Nulls become empty strings so the grid and the CStr reads elsewhere get text. "1
                ' = 1" lets the optional filter start with "and".
                strSQL.Append("  SELECT idDoctor ,isnull(Nombre,'') as Nombre ,isnull(Direccion,'') as Direccion ")
                strSQL.Append(",isnull(Telefonos,'') as Telefonos ,isnull(Cedula,'') as Cedula FROM Doctores C ")
                strSQL.Append(" Where  1 =1 ")

                If txtDoctor.Text.Trim.Length > 0 Then
                    Dim FiltroBusquedaNombre As String = ""
                    ' The match is cedula-contains-text OR the name filter from
                    ' fnDameFiltroBusquedaNombreCliente. For the text 12 this appends "and (Cedula
                    ' like '%12%'  OR <name filter>) ". Doubling single quotes keeps a typed quote
                    ' inside the literal.
                    strSQL.Append(" and (Cedula like '%").Append(txtDoctor.Text.Trim.Replace("'", "''")).Append("%' ")
                    FiltroBusquedaNombre = fnDameFiltroBusquedaNombreCliente(txtDoctor.Text.Trim)
                    strSQL.Append(" OR " + FiltroBusquedaNombre).Append(") ")
                End If

                strSQL.Append(" ORDER BY Nombre")
                dgDoctores.DataSource = ClassDatos.datos.LoadDataSet(strSQL.ToString, Cnt)
                ' The id column is only hidden, so the click and leave handlers can still read it
                ' by name.
                dgDoctores.Columns("idDoctor").Visible = False
                dgDoctores.Columns("Nombre").Width = 400
                dgDoctores.Columns("Direccion").Width = 400
                ' Nothing looks selected until the grid gets focus; then dgDoctores_Enter selects
                ' the first row.
                dgDoctores.ClearSelection()

                strSQL = Nothing

            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            End Try
        End Using
    End Sub

    Private Sub txtDoctor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDoctor.TextChanged
        ' Every keystroke re-runs the query against the database.
        BuscarDoctores()
    End Sub

    Private Sub txtCodigoProveedor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDoctor.KeyPress
        ' Enter moves focus into the grid, which triggers dgDoctores_Enter and preselects the
        ' first row.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then dgDoctores.Focus()
    End Sub

    Private Sub dgDoctores_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgDoctores.CellContentClick
        Try
            Dim lRowIndex As Integer = e.RowIndex
            ' Header clicks report RowIndex -1 and are ignored.
            If lRowIndex >= 0 Then
                Dim vidDoctor As Integer = CInt(sender.Rows(lRowIndex).Cells("idDoctor").Value)
                txtDoctor.Text = CStr(sender.Rows(lRowIndex).Cells("Cedula").Value)
                ' This replaces the whole array with the freshly loaded one, and the labels are
                ' filled as a side effect. Whatever happens, the grid is then hidden and focus
                ' moves to the prescription number.
                arrDatosDoctor = fnDatosDoctorXID(vidDoctor)
            End If
        Catch ex As Exception
            ClassDatos.datos.ShowErrorMessage("Seleccione el proveedor.", DatosEmpresa.Nombre)
        End Try
        dgDoctores.Visible = False
        txtNumeroReceta.Focus()
    End Sub

    Private Sub dgDoctores_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDoctores.Enter
        If dgDoctores.RowCount > 0 Then
            dgDoctores.Rows(0).Selected = True
            ' Cell 1 is used because cell 0 belongs to the hidden idDoctor column.
            dgDoctores.CurrentCell = dgDoctores.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub dgDoctores_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgDoctores.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Suppressing Enter stops the grid moving to the next row. KeyUp then moves focus to
            ' the save button, and that fires dgDoctores_Leave, which loads the selected doctor.
            e.Handled = True
        End If
    End Sub

    Private Sub dgDoctores_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgDoctores.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnGuardar.Focus()
        End If
    End Sub

    Private Sub dgDoctores_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgDoctores.Leave
        Dim iRow As Integer
        If dgDoctores.RowCount > 0 Then
            If dgDoctores.SelectedCells.Count > 0 Then
                ' The row of the selected cell at index 1 decides which doctor is loaded, and its
                ' cedula is written back to the search box.
                iRow = dgDoctores.SelectedCells(1).RowIndex
                Dim vidDoctor As Integer = CInt(dgDoctores.Rows(iRow).Cells("idDoctor").Value)
                If iRow >= 0 Then
                    txtDoctor.Text = CStr(dgDoctores.Rows(iRow).Cells("Cedula").Value)
                    arrDatosDoctor = fnDatosDoctorXID(vidDoctor)
                End If
            End If
        Else
            For index As Integer = 0 To 5
                arrDatosDoctor(index) = ""
            Next
            btnLimpiar.PerformClick()
            MessageBox.Show("Doctor no existe", DatosEmpresa.Nombre)
            btnGuardar.Focus()

        End If
        dgDoctores.Visible = False
        txtNumeroReceta.Focus()
    End Sub

    ''' <summary>
    ''' Calls SPBuscarDoctorXID for one id and reads only the first row, also filling the detail
    ''' labels. The array starts as six empty strings, so with no row or an error the caller gets
    ''' empties and the labels stay unchanged.
    ''' </summary>
    Public Function fnDatosDoctorXID(ByVal idDoc As Integer) As String()

        Dim arrResultados(5) As String
        Using Cnt As New SqlClient.SqlConnection(StringConection)
            Try
                For index As Integer = 0 To 5
                    arrResultados(index) = ""
                Next

                Using objComm As New SqlClient.SqlCommand
                    With objComm
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 makes ADO.NET wait without limit.
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarDoctorXID"
                        .Parameters.AddWithValue("@idDoc", idDoc)
                        .Connection = Cnt
                        If .Connection.State = ConnectionState.Closed Then .Connection.Open()
                        Using lector As SqlClient.SqlDataReader = .ExecuteReader
                            lector.Read()
                            If lector.HasRows Then
                                ' A DBNull column makes CStr throw; the catch shows the message
                                ' and the array is returned with only the slots filled before that
                                ' point.
                                arrResultados(0) = CStr(lector("idDoctor"))
                                arrResultados(1) = CStr(lector("Nombre"))
                                arrResultados(2) = CStr(lector("Direccion"))
                                arrResultados(3) = CStr(lector("Telefonos"))
                                arrResultados(4) = CStr(lector("Cedula"))
                                arrResultados(5) = ""
                                lblNombreDoctor.Text = arrResultados(1)
                                lblDireccion.Text = arrResultados(2)
                                lblTelefono.Text = arrResultados(3)
                                lblCedula.Text = arrResultados(4)
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
                ClassDatos.datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' The connection is closed explicitly here, and the Using block disposes it as
                ' well.
                If Cnt.State = ConnectionState.Open Then Cnt.Close()
            End Try
        End Using
        Return arrResultados
    End Function

    Private Sub btnGuardar_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Enter
        dgDoctores.Visible = False
    End Sub

    Private Sub btnBuscarDoctor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarDoctor.Click
        ' After the dialog closes, its cedula text is copied into the search box, which re-runs
        ' the search through TextChanged.
        Dim ObjDoc As New frmDoctores
        ObjDoc.StartPosition = FormStartPosition.CenterScreen
        ObjDoc.ShowDialog()
        txtDoctor.Text = ObjDoc.txtCedula.Text
        ObjDoc.Dispose()
        txtDoctor.Focus()
    End Sub

    Private Sub txtNumeroReceta_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumeroReceta.Enter
        dgDoctores.Visible = False
    End Sub

    Private Sub txtNumeroReceta_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumeroReceta.KeyPress
        ' Enter in the prescription number acts as a click on save.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then btnGuardar.PerformClick()
    End Sub

End Class
