' Lists and adds process observations for a single invoice. On load the form fills the user,
' invoice and timestamp boxes and builds a map from textbox names to column descriptors, which the
' shared datos helpers use to validate, insert and copy grid rows back into the boxes. Searching
' queries observations joined to users for that invoice, optionally filtered by text. Selecting a
' grid row switches the form into "U" mode, in which saving refuses to edit and resets the form,
' so only new observations are ever written.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos
Imports ClassDatos.datos


Public Class frmObservacionesProceso
    Inherits Telerik.WinControls.UI.ShapedForm

    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts; "U" is set whenever a grid row is loaded into the boxes.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Each key is a control name and the first item of its array is the table column; the other
    ''' two items are read by the datos helpers. Dictionary.Add throws on a duplicate key, so the
    ''' load handler may fill this only once per instance.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())

    Private ld_idFactura As String
    Private fecha As DateTime

    ''' <summary>
    ''' The invoice id given here is shown again in txtIdFactura on load and after every clear.
    ''' </summary>
    Public Sub New(ByVal idFact As String)
        With Me
            .Shape = New Telerik.WinControls.RoundRectShape(12)
            .BorderColor = Color.Gray
            .BorderWidth = 2
        End With

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        ld_idFactura = idFact
    End Sub

    Private Sub frmAjusteExistencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load

        txtIdUsuario.Text = idUsuario
        txtIdFactura.Text = ld_idFactura
        txtFecha.Text = Format(Now, "dd/MM/yyyy HH:mm")
        strTableName = "ObservacionesProcesos"
        hsFields.Add("txtidObservacionesProceso", New String() {"idObservacionesProceso", "KA", "V"})
        hsFields.Add("txtidFactura", New String() {"idFactura", "M", "V"})
        hsFields.Add("txtIdUsuario", New String() {"idUsuario", "M", "V"})
        hsFields.Add("txtObservaciones", New String() {"Observaciones", "M", "V"})
        hsFields.Add("txtFecha", New String() {"Fecha", "M", "DT"})

        ' Runs the search immediately so the grid shows the invoice's existing observations when
        ' the form opens.
        btnBuscar.PerformClick()
    End Sub
    Private Sub btnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscar.Click

        Using cnAux As New SqlConnection(StringConection)

            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor

                Dim strSql As New StringBuilder
                strSql.Append("SELECT idObservacionesProceso,idFactura,Fecha,Observaciones, ")
                strSql.Append("OP.idUsuario, NombreCompleto ")
                strSql.Append("FROM ObservacionesProcesos OP  with (NOLOCK)  ")
                strSql.Append("INNER JOIN Usuarios U  with (NOLOCK) on OP.idUsuario=U.idUsuario ")
                strSql.Append("WHERE idFactura =  ")
                ' CLng converts the invoice text to a number before it enters the SQL, so "125"
                ' appends 125; non-numeric text raises and is reported by the catch.
                strSql.Append(CLng(Me.txtIdFactura.Text))

                If Me.txtObservaciones.Text.Trim.Length > 0 Then
                    strSql.Append(" AND Observaciones like '%")
                    ' Single quotes are doubled so O'Brien becomes O''Brien inside the literal,
                    ' and the surrounding % signs match the text anywhere in the observation.
                    strSql.Append(txtObservaciones.Text.Trim.Replace("'", "''")).Append("%' ")
                End If

                strSql.Append(" ORDER BY Fecha")

                dgObservacionesProceso.DataSource = datos.LoadDataSet(strSql.ToString, cnAux)
                ' These names must match the SELECT columns; a missing column makes the indexer
                ' return Nothing, and the resulting exception is shown by the catch.
                dgObservacionesProceso.Columns("idObservacionesProceso").Visible = False
                dgObservacionesProceso.Columns("idFactura").Visible = False
                dgObservacionesProceso.Columns("idUsuario").Visible = False
                dgObservacionesProceso.Columns("Observaciones").Width = 350
                dgObservacionesProceso.Columns("Fecha").Width = 120
                dgObservacionesProceso.ClearSelection()
                strSql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs on success and failure alike, so the wait cursor is always restored.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub
    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnLimpiar.Click

        ' After the helper runs, the mode is reset to insert and the user, invoice and time boxes
        ' are refilled with their defaults.
        datos.AddItem(dgObservacionesProceso, hsFields, Me)

        strOptType = String.Empty
        txtIdUsuario.Text = idUsuario
        txtIdFactura.Text = ld_idFactura
        txtFecha.Text = Format(Now, "dd/MM/yyyy HH:mm")

    End Sub
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnGuardar.Click
        'valida, inserta o actualiza registros en la tabla
        Dim strSelect As String = ""

        Try
            Using cnAux As New SqlConnection(StringConection)

                If String.IsNullOrEmpty(strOptType) Then 'INSERT
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        'Aqui agrego los datos default que requiero
                        txtIdObservacionesProceso.Text = "0"
                        ' CreateItem reads the boxes named in hsFields, with the id box just set
                        ' to "0"; clearing and searching afterwards reset the form and reload the
                        ' grid with the new row.
                        datos.CreateItem(hsFields, strTableName, Me, cnAux)
                        btnLimpiar.PerformClick() 'limpia
                        btnBuscar.PerformClick() 'carga el grid
                    End If
                ElseIf strOptType = "U" Then
                    ' Edits are refused, so a selected row can only be viewed; the form is cleared
                    ' back to insert mode.
                    datos.ShowErrorMessage("No es posible editar. Capture una nueva observación.", DatosEmpresa.Nombre)
                    btnLimpiar.PerformClick() 'limpia
                    strOptType = String.Empty
                End If

            End Using
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try

    End Sub
    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnCerrar.Click

        Me.Close()

    End Sub
    Private Sub dgAjuste_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
    Handles dgObservacionesProceso.CellClick
        Try

            ' Guards against a click on an empty grid, which has no row to copy.
            If dgObservacionesProceso.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub
    Private Sub dgAjuste_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles dgObservacionesProceso.KeyUp

        Dim intLastKey As Integer
        Try

            If CType(sender, DataGridView).RowCount > 0 Then
                intLastKey = e.KeyValue

                Select Case intLastKey
                    ' Only navigation keys reload the boxes, so other keys pressed in the grid
                    ' leave the mode unchanged.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        strOptType = "U"
                End Select

            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try

    End Sub
    Private Sub txtFecha_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFecha.Leave

        ' "/  /" is the masked box with no digits, so leaving an empty date is allowed.
        If txtFecha.Text.Trim = "/  /" Then Exit Sub
        Try
            ' Length 10 fits "dd/MM/yyyy" and 16 fits the "dd/MM/yyyy HH:mm" text set on load; the
            ' assignment converts under the current culture and throws on an invalid date, which
            ' the catch reports before returning focus to the box.
            If txtFecha.Text.Trim.Length = 10 OrElse txtFecha.Text.Trim.Length = 16 Then
                Dim fecha As DateTime = txtFecha.Text
            Else
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFecha.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
            txtFecha.Focus()
            Exit Sub
        End Try
    End Sub
End Class
