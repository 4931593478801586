''' <summary>
''' Lets the user pick one expense record of a single work (obra) from a grid and copy it into the
''' parent expense-registration form. On load the form fills the field map hsFields and runs the
''' search at once; btnBuscar_Click filters by company, by the work id given to the constructor and
''' optionally by a numeric folio, binds the result to dgGastoObra and sums the Total column.
''' Clicking a row, or moving to it with the keyboard, passes the grid and hsFields to
''' datos.FillControlsOnSelectRow. btnCerrar_Click, also reached by a double click, then copies the
''' form's text boxes, not the grid, into the parent before closing.
''' </summary>
Public Class frmBuscarObraRegistroGasto


    Private ld_idObra, ld_idCliente As String
    ''' <summary>
    ''' btnCerrar_Click writes the chosen record into this parent form's controls and calls its
    ''' BuscarDetalles.
    ''' </summary>
    Private vFormPadre As jalviTo.frmObrasRegistroGastos

    Public Sub New(ByVal vidObra As String, ByVal vidCliente As String, ByVal FormPadre As jalviTo.frmObrasRegistroGastos)
        ' Gives the form rounded corners with a radius of 12.
        Shape = New Telerik.WinControls.RoundRectShape(12)
        ld_idObra = vidObra
        ld_idCliente = vidCliente
        vFormPadre = FormPadre
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' Maps each text box name to an array holding its column name followed by two flag strings,
    ''' which the datos routines receiving the map interpret. Dictionary.Add throws on a repeated
    ''' key, so the entries are added only in the Load handler.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    Private Sub frmBuscarFactura_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Set before the search, because btnBuscar_Click puts this value into its WHERE clause.
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa

        hsFields.Add("txtidObraGasto", {"idObraGasto", "KA", "V"})
        hsFields.Add("txtidEmpresa", {"idEmpresa", "M", "V"})
        hsFields.Add("txtidObra", {"idObra", "M", "V"})

        hsFields.Add("txtidCliente", {"idCliente", "M", "V"})
        hsFields.Add("txtidEmpleado", {"idEmpleado", "M", "V"})
        hsFields.Add("txtidEmpleadoResponsable", {"idEmpleadoResponsable", "M", "V"})
        hsFields.Add("txtFolio", {"Folio", "M", "V"})
        hsFields.Add("txtFecha", {"Fecha", "M", "V"})
        hsFields.Add("txtTotal", {"Total", "M", "V"})

        hsFields.Add("txtObservaciones", {"Observaciones", "", "V"})
        hsFields.Add("txtEstatus", {"Estatus", "M", "V"})
        hsFields.Add("txtTotalLetras", {"TotalLetras", "M", "V"})
        hsFields.Add("txtidUsuario", {"idUsuario", "M", "V"})
        hsFields.Add("txtTipoDocumento", {"TipoDocumento", "M", "V"})
        hsFields.Add("txtOrigenDinero", {"OrigenDinero", "M", "V"})
        ' Runs the search right away; the folio box is still empty, so every expense of the work
        ' is listed.
        btnBuscar.PerformClick()
    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click


        ' An empty id means no row was ever selected, so the parent is left unchanged and the form
        ' just closes.
        If txtidObraGasto.Text <> "" Then
            vFormPadre.txtidGastoObra.Text = txtidObraGasto.Text
            vFormPadre.dtpFecha.Value = CDate(txtFecha.Text)
            vFormPadre.txtFolio.Text = txtFolio.Text
            vFormPadre.txtObservaciones.Text = txtObservaciones.Text
            ' Any status other than "A", including an empty one, is shown in red as cancelled, and
            ' deleting is disabled.
            If txtEstatus.Text = "A" Then
                vFormPadre.lblEstatus.Text = "Activa"
                vFormPadre.lblEstatus.BackColor = vFormPadre.BackColor
                vFormPadre.lblEstatus.ForeColor = Color.Black
                vFormPadre.btnEliminar.Enabled = True
            Else
                vFormPadre.lblEstatus.Text = "Cancelada"
                vFormPadre.lblEstatus.BackColor = vFormPadre.BackColor
                vFormPadre.lblEstatus.ForeColor = Color.Red
                vFormPadre.btnEliminar.Enabled = False
            End If

            ' The combo boxes are matched by value, so each receives the id text taken from the
            ' selected row.
            vFormPadre.cbTipoDocumento.SelectedValue = txtTipoDocumento.Text
            vFormPadre.cbOrigenDinero.SelectedValue = txtOrigenDinero.Text
            vFormPadre.cbEmpleadoResponsable.SelectedValue = txtidEmpleadoResponsable.Text
            vFormPadre.cbEmpleado.SelectedValue = txtidEmpleado.Text
            ' BuscarDetalles needs the id as an integer. The total is then shown in the current
            ' culture's currency format.
            vFormPadre.BuscarDetalles(CInt(txtidObraGasto.Text))
            vFormPadre.txtTotal.Text = Format(CDbl(txtTotal.Text), "c")

        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a parenthesised, comma-separated list of the Facturas ids whose idNotaVenta equals
    ''' the given id, leaving out that id itself. For example, rows 7 and 9 give "(7,9)", and no
    ''' rows give an empty string.
    ''' </summary>
    Private Function fnTraeNotasVenta(ByVal idFactura As String) As String
        Dim vNotas As String = "("
        Dim vcnnSQL = New SqlClient.SqlConnection(StringConection)
        Using vcnnSQL
            vcnnSQL.Open()
            Dim cmdDatos = vcnnSQL.CreateCommand
            Using cmdDatos

                cmdDatos.Connection = vcnnSQL
                cmdDatos.CommandText = "SELECT idFactura FROM Facturas WHERE idNotaVenta =  @idFactura and idFactura <> @idFactura"
                cmdDatos.Parameters.AddWithValue("@idFactura", idFactura)
                Dim drDatos As SqlClient.SqlDataReader = cmdDatos.ExecuteReader()
                While drDatos.Read()
                    vNotas = vNotas & drDatos("idFactura") & ","
                End While
                drDatos.Close()

                ' The "(" sits at index 0, so a comma index above 0 exists only after at least one
                ' id was appended. This removes the trailing comma.
                If vNotas.Trim.LastIndexOf(",") > 0 Then
                    vNotas = vNotas.Remove(vNotas.Trim.LastIndexOf(","), 1)
                End If
                vNotas &= ")"
                If vNotas = "()" Then vNotas = ""
                Return vNotas
            End Using
        End Using
    End Function
    Private Sub dgFacturas_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgGastoObra.CellClick
        Try
            ' Guards against an empty result, where there is no row to copy.
            If dgGastoObra.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
            End If
        Catch ex As Exception
            ' Unlike the KeyUp handler, this message also includes the stack trace.
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub dgFacturas_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgGastoObra.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case e.KeyValue
                    ' KeyUp fires after the grid has moved, so the new current row is the one copied.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(sender, hsFields, Me)
                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Dim vcnnSQL = New SqlClient.SqlConnection(StringConection)
        Using vcnnSQL
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sqlstr As New System.Text.StringBuilder
                sqlstr.Append("SELECT G.idObraGasto ")
                sqlstr.Append(",G.idObra ")
                sqlstr.Append(",G.idEmpresa ")
                sqlstr.Append(",G.idCliente ")
                sqlstr.Append(",G.TipoDocumento ")
                sqlstr.Append(",G.idEmpleado,E.NombreEmpleado as Empleado ")
                sqlstr.Append(",G.idEmpleadoResponsable,E1.NombreEmpleado as Responsable ")
                sqlstr.Append(",G.Folio ")
                sqlstr.Append(",G.Fecha ")
                sqlstr.Append(",G.Total ")
                sqlstr.Append(",G.OrigenDinero ")
                sqlstr.Append(",G.Observaciones ")
                sqlstr.Append(",G.Estatus ")
                sqlstr.Append(",G.TotalLetras ")
                sqlstr.Append(",G.idUsuario ")
                sqlstr.Append(",C.Nombre as Cliente ")
                sqlstr.Append("FROM ObrasGasto G with (NOLOCK) ")
                ' The inner join drops expenses whose client is missing from Cliente. The left
                ' joins keep rows without employees, leaving Empleado and Responsable null.
                sqlstr.Append("Inner Join Cliente C  with (NOLOCK) on G.idCliente = C.idCliente ")
                sqlstr.Append("left outer join Empleados E On G.idEmpleado = E.idEmpleado ")
                sqlstr.Append("left outer join Empleados E1 On G.idEmpleadoResponsable = E1.idEmpleado ")
                sqlstr.Append("WHERE  G.idEmpresa  = ")
                ' The company id and the work id are appended as literal text, so they must hold
                ' the numeric values set in Load and in the constructor.
                sqlstr.Append(Me.txtidEmpresa.Text)

                sqlstr.Append(" and G.idObra = ").Append(ld_idObra)

                If txtFolio.Text.Trim().Length > 0 Then
                    Dim vFolio As Long
                    ' A folio that parses as Long filters exactly: "  45 " becomes Folio = 45.
                    ' Text such as "12A" adds "1 = 0" instead, which returns an empty grid rather
                    ' than an SQL error.
                    If Long.TryParse(Me.txtFolio.Text.Trim(), vFolio) Then
                        sqlstr.Append(" AND G.Folio = ")
                        sqlstr.Append(vFolio)
                    Else
                        sqlstr.Append(" AND 1 = 0")
                    End If
                End If


                sqlstr.Append(" ORDER BY G.Folio")
                dgGastoObra.DataSource = datos.LoadDataSet(sqlstr.ToString, vcnnSQL)

                ' These names must match the query's columns and aliases. A missing name returns
                ' no column, and the property access then throws into the Catch below.
                dgGastoObra.Columns("idObraGasto").Visible = False
                dgGastoObra.Columns("idObra").Visible = False
                dgGastoObra.Columns("idEmpresa").Visible = False
                dgGastoObra.Columns("idEmpleado").Visible = False
                dgGastoObra.Columns("idEmpleadoResponsable").Visible = False
                dgGastoObra.Columns("idCliente").Visible = False
                dgGastoObra.Columns("idusuario").Visible = False
                dgGastoObra.Columns("TotalLetras").Visible = False
                dgGastoObra.Columns("Cliente").Visible = False
                dgGastoObra.Columns("Estatus").Visible = False

                dgGastoObra.Columns("Total").DefaultCellStyle.Format = "c"
                dgGastoObra.Columns("Total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                dgGastoObra.Columns("Empleado").Width = 150
                dgGastoObra.Columns("Responsable").Width = 150
                dgGastoObra.Columns("Observaciones").Width = 180
                dgGastoObra.Columns("Estatus").Width = 60


                ' No row starts selected, so the text boxes change only once the user picks a row.
                dgGastoObra.ClearSelection()

                sqlstr = Nothing
                ' The sum is recomputed after every rebinding, so txtSuma always reflects the rows
                ' currently shown.
                ActualizaTotal()

            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success and on error alike, so the wait cursor never stays on the
                ' button.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Adds the Total of every grid row and shows the sum as currency. For example, rows of 100.5
    ''' and 200 display 300.50 with the culture's currency symbol. Each Total must convert with
    ''' CDbl.
    ''' </summary>
    Private Sub ActualizaTotal()
        Dim vSumaTotal As Double = 0
        For I As Integer = 0 To dgGastoObra.Rows.Count - 1
            vSumaTotal += CDbl(dgGastoObra.Rows(I).Cells("Total").Value)
        Next
        txtSuma.Text = Format(vSumaTotal, "c")
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click


        ' Hands the grid and the field map to datos.AddItem, then restores the company id, which
        ' later searches need.
        datos.AddItem(dgGastoObra, hsFields, Me)
        Me.txtidEmpresa.Text = DatosEmpresa.idEmpresa


    End Sub

    ''' <summary>
    ''' Runs the stored procedure SPBuscarCliente with the RFC and the current company id. If a row
    ''' comes back, it fills txtidCliente and the name label and returns True. If none comes back,
    ''' it clears both and returns False. An exception is swallowed, and the function then returns
    ''' its default, False.
    ''' </summary>
    Public Function fnBuscarCliente(ByVal RFCCli As String) As Boolean
        Dim vcnnCliente = New SqlClient.SqlConnection(StringConection)
        Using vcnnCliente
            Try
                Using cmdDatos As New SqlClient.SqlCommand
                    With cmdDatos
                        .CommandType = CommandType.StoredProcedure
                        ' A timeout of 0 lets the procedure run with no time limit.
                        .CommandTimeout = 0
                        .CommandText = "SPBuscarCliente"

                        .Parameters.AddWithValue("@RFCCli", RFCCli)
                        .Parameters.AddWithValue("@idEmp", DatosEmpresa.idEmpresa)

                        .Connection = vcnnCliente

                        .Connection.Open()
                        'Creamos el DataReader
                        Using drDatos As SqlClient.SqlDataReader = .ExecuteReader()

                            'Leemos los datos del Data Reader
                            drDatos.Read()

                            ' Read has already advanced to the first row, so only that row is used
                            ' and any further rows are ignored.
                            If drDatos.HasRows Then
                                txtidCliente.Text = drDatos("idCliente")
                                lblNombreCliente.Text = drDatos("nombre")
                                Return True
                            Else
                                txtidCliente.Text = ""
                                lblNombreCliente.Text = ""
                                Return False
                            End If
                        End Using
                    End With
                End Using
            Catch ex As Exception
            Finally
                ' Closes the connection on every path, including the early Returns, before Using
                ' disposes it.
                If vcnnCliente.State = ConnectionState.Open Then vcnnCliente.Close()
            End Try
        End Using

    End Function

    ''' <summary>
    ''' Closes the form without copying anything to the parent.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Routes the double click through btnCerrar, so the selected record is copied to the parent
    ''' before the form closes.
    ''' </summary>
    Private Sub dgFacturas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgGastoObra.CellDoubleClick
        btnCerrar.PerformClick()
    End Sub
End Class
