' Shows the collection notes stored for one invoice and lets the user add new ones. The
' constructor keeps the invoice id, and Load fills the invoice, user and time fields, maps each
' control to a column, then triggers a search that binds the grid. strOptType is the shared mode:
' it is empty for insert, and it becomes "U" once a grid row has been copied into the controls. In
' "U" mode, save refuses to edit and resets the form. In insert mode, save validates, inserts,
' clears the form and reloads the grid.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

Public Class frmCobranzaBitacora
    Protected strTableName As String = String.Empty
    ''' <summary>
    ''' Empty means the next save inserts; "U" is set only by the grid click and key handlers after
    ''' a row is loaded into the controls.
    ''' </summary>
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Key is a control name on this form; the first array element is the matching column name, and
    ''' the other two codes are passed as they stand to the datos helpers.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Restored into txtidFactura on load and after every clear, so the form stays bound to one
    ''' invoice.
    ''' </summary>
    Private ld_idfactura As String
    Private fecha As Date

    Public Sub New(ByVal idfact As String)
        MyBase.New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = Color.Gray
        BorderWidth = 2
        'Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        ld_idfactura = idfact
    End Sub

    Private Sub frmAjusteExistencias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtidFactura.Text = ld_idfactura
        txtidUsuario.Text = idUsuario
        ' This format yields 16 characters, one of the two lengths txtFecha_Leave accepts.
        txtFecha.Text = Format(Now, "dd/MM/yyyy HH:mm")
        strTableName = "CobranzaBitacora"

        ' The map is built here, so the grid selection and save handlers depend on Load having run
        ' first.
        hsFields.Add("txtidCobranzaBitacora", New String() {"idCobranzaBitacora", "KA", "V"})
        hsFields.Add("txtidFactura", New String() {"idFactura", "M", "V"})
        hsFields.Add("txtIdUsuario", New String() {"idUsuario", "M", "V"})
        hsFields.Add("txtObservaciones", New String() {"Observaciones", "M", "V"})
        hsFields.Add("txtFecha", New String() {"Fecha", "M", "DT"})
        ' The search reads txtidFactura, which was set above, so the grid opens showing only this
        ' invoice's notes.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiar.Click
        ' The invoice, user and time lines below run after AddItem, so their values are what the
        ' controls finally show.
        datos.AddItem(dgObservaciones, hsFields, Me)
        strOptType = String.Empty
        txtidUsuario.Text = idUsuario
        txtidFactura.Text = ld_idfactura
        txtFecha.Text = Format(Now, "dd/MM/yyyy HH:mm")
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim strIdent As String = ""

        Try
            ' Get a SqlConnection  
            Using connection As New SqlConnection(StringConection)
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' The hidden key box could still hold a selected row's id. It is reset
                        ' before every insert.
                        txtidCobranzaBitacora.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, connection)
                        ' Clearing runs before the search, so the reload uses the restored invoice
                        ' id and whatever text is then left in txtObservaciones as a filter.
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                Else
                    If strOptType = "U" Then
                        datos.ShowErrorMessage("No es posible editar. Capture una nueva observación.", DatosEmpresa.Nombre)
                        ' The mode goes back to insert and the controls are cleared, so the
                        ' selected row's values are not saved again as a new note.
                        strOptType = String.Empty
                        btnLimpiar.PerformClick()
                    End If
                End If
            End Using
        Catch ex As Exception
            ' The Using block has already disposed the connection when this message is shown.
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub dgAjuste_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgObservaciones.CellClick
        Try
            ' The row count check keeps FillControlsOnSelectRow from running on an empty grid.
            If dgObservaciones.RowCount > 0 Then
                datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgAjuste_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgObservaciones.KeyUp
        Try
            If DirectCast(sender, DataGridView).RowCount > 0 Then
                Select Case CInt(e.KeyValue)
                    ' Only navigation keys reload the controls; other keys leave the mode
                    ' unchanged.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(DirectCast(sender, DataGridView), hsFields, Me)
                        strOptType = "U"
                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBuscar.Click
        Dim SQL_Comm As Text.StringBuilder
        ' Get a SqlConnection  
        Using connection As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor 'HourGlass

                SQL_Comm = New Text.StringBuilder
                SQL_Comm.Append("SELECT idCobranzaBitacora ,idFactura  ,Fecha  ,Observaciones ,idUsuario ")
                SQL_Comm.Append("FROM CobranzaBitacora  ")
                SQL_Comm.Append("WHERE idFactura =  ")
                ' Single quotes are doubled inside the literal, so O'Neil becomes 'O''Neil'.
                SQL_Comm.Append("'").Append(txtidFactura.Text.Replace("'", "''")).Append("'")

                If txtObservaciones.Text.Trim.Length > 0 Then
                    ' Matches the trimmed note text anywhere within Observaciones.
                    SQL_Comm.Append(" AND Observaciones like '%").Append(txtObservaciones.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                SQL_Comm.Append(" ORDER BY Fecha")

                dgObservaciones.DataSource = datos.LoadDataSet(SQL_Comm.ToString, connection)
                ' These names must match the SELECT list; otherwise Columns returns Nothing, and
                ' the resulting exception is shown by the Catch below.
                dgObservaciones.Columns("idCobranzaBitacora").Visible = False
                dgObservaciones.Columns("idFactura").Visible = False
                dgObservaciones.Columns("idUsuario").Visible = False
                dgObservaciones.Columns("Observaciones").Width = 350
                dgObservaciones.Columns("Fecha").Width = 120
                dgObservaciones.ClearSelection()
                SQL_Comm = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Finally restores the cursor even when the query or binding fails.
                btnBuscar.Cursor = Cursors.Hand 'Default
            End Try
        End Using
    End Sub

    Private Sub txtFecha_Leave(sender As Object, e As EventArgs) Handles txtFecha.Leave
        If txtFecha.Text.Trim() <> "/  /" Then
            Try
                ' Lengths 10 and 16 correspond to "dd/MM/yyyy" and "dd/MM/yyyy HH:mm". CDate then
                ' serves only as a parse check: a text of the right length that still fails to
                ' parse throws, the Catch shows the message, and focus returns to the box.
                If txtFecha.Text.Trim.Length = 10 OrElse txtFecha.Text.Trim.Length = 16 Then
                    Dim FechaCancelacion As Date = CDate(txtFecha.Text)
                Else
                    datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                    txtFecha.Focus()
                    Return
                End If
            Catch ex As Exception
                datos.ShowErrorMessage("Formato de fecha no válido.", DatosEmpresa.Nombre)
                txtFecha.Focus()
            End Try
        End If
    End Sub

End Class
