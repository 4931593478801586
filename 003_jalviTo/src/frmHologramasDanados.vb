' Lists, filters, creates and updates damaged-hologram records for the one hologram id passed to
' the constructor. Load maps the text boxes to table columns in hsFields and then runs a search.
' Clicking a grid row, or moving to one with the keyboard, copies that row into the boxes through
' datos and switches to update mode. Save validates the input, inserts or updates, then clears and
' refreshes. strOptType carries the mode between handlers: empty means insert and "U" means
' update.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos
Public Class frmHologramasDanados
    
    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Maps each text box name to a string array that starts with its column name, followed by two
    ''' codes read by the datos routines. It is filled only in Load, so every datos call depends on
    ''' Load having run.
    ''' </summary>
    Protected hsFields As New Dictionary(Of String, String())
    ''' <summary>
    ''' Kept so the id box and label can be restored after each clear, which keeps searches and
    ''' inserts tied to this hologram.
    ''' </summary>
    Private ld_idHolograma As String
    Private ld_Holograma As String

    Public Sub New(ByVal idHolo As String, ByVal Holograma As String)
        MyBase.New()
        Shape = New Telerik.WinControls.RoundRectShape(12)
        BorderColor = System.Drawing.Color.Gray
        BorderWidth = 2
        InitializeComponent()
        ' The values are only stored here; Load copies them into the controls once they exist.
        ld_idHolograma = idHolo
        ld_Holograma = Holograma
    End Sub

    Private Sub frmAjusteExistencias_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtidHolograma.Text = ld_idHolograma
        lblProducto.Text = ld_Holograma
        strTableName = "HologramasDanados"
        ' Dictionary.Add throws on a repeated key, so each control name must appear once.
        hsFields.Add("txtidHologramaDanado", New String() {"idHologramaDanado", "KA", "V"})
        hsFields.Add("txtidHolograma", New String() {"idHolograma", "M", "V"})
        hsFields.Add("txtFolioDanado", New String() {"FolioDanado", "M", "V"})
        hsFields.Add("txtObservaciones", New String() {"Observaciones", "M", "V"})
        hsFields.Add("txtFechaCaptura", New String() {"FechaCaptura", "M", "V"})
        ' Runs only after hsFields and the id box are set, so the first listing already shows this
        ' hologram's records.
        btnBuscar.PerformClick()
    End Sub

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        datos.AddItem(Me.dgHologramasDanados, Me.hsFields, Me)
        strOptType = String.Empty
        ' Restored after the reset so the next search and insert still use the hologram passed in.
        txtidHolograma.Text = ld_idHolograma
        lblProducto.Text = ld_Holograma
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        'Validar el Correcto llenado de los Campos
        Dim strMsg As String = ""
        Try
            Using dbConnection As New SqlConnection(StringConection)
                ' An empty mode means a new record, and the id box is set to "0" before CreateItem
                ' runs.
                If String.IsNullOrEmpty(strOptType) Then 'Nuevo Registro                      
                    If datos.ValidateInfo(Me.hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        txtidHologramaDanado.Text = "0"
                        datos.CreateItem(Me.hsFields, Me.strTableName, Me, dbConnection)
                        ' Clearing before searching resets the mode and hologram id, so the
                        ' refresh lists this hologram's records.
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(Me.hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then ' Actualizacion
                        datos.UpdateItem(dgHologramasDanados, Me.hsFields, Me.strTableName, Me, dbConnection, DatosEmpresa.Nombre)
                        btnLimpiar.PerformClick()
                        btnBuscar.PerformClick()
                    End If
                    ' Reset even when validation fails, so a second save without reselecting a row
                    ' takes the insert path.
                    strOptType = String.Empty
                End If

            End Using

        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub


    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub dgAjuste_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgHologramasDanados.CellClick
        Try
            ' Skips filling the controls when the grid has no rows.
            If dgHologramasDanados.RowCount > 0 Then
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message & ex.StackTrace, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub dgAjuste_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgHologramasDanados.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                Select Case CType(e.KeyValue, Integer)
                    ' Only navigation keys reload the boxes. KeyUp fires after the current row has
                    ' moved, so the newly reached row is copied.
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown ' Up, Down, Enter, Pageup, Pagedown
                        datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        strOptType = "U"
                End Select
            End If
        Catch ex As Exception
            datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Using dbConnection As New SqlConnection(StringConection)
            Try
                Me.btnBuscar.Cursor = Cursors.WaitCursor
                Dim StrSql As New StringBuilder
                StrSql.Append("SELECT idHologramaDanado,idHolograma,FolioDanado,Observaciones, isnull(FechaCaptura,'') as FechaCaptura ")
                StrSql.Append("FROM HologramasDanados   ")
                StrSql.Append("WHERE idHolograma = @idHolograma ")
                ' Each filter is added only for non-blank trimmed text, and its parameter is added
                ' below under the same test. Both checks must stay in step, because a clause
                ' without its parameter fails. For example, folio "12" matches 312 and 1205.
                If txtObservaciones.Text.Trim().Length > 0 Then
                    StrSql.Append(" AND Observaciones like '%' + @Observaciones + '%' ")
                End If
                If txtFolioDanado.Text.Trim().Length > 0 Then
                    StrSql.Append(" AND FolioDanado like '%' + @FolioDanado + '%' ")
                End If

                Dim dtResultado As New DataTable
                Using cmd As New SqlCommand(StrSql.ToString, dbConnection)
                    cmd.Parameters.AddWithValue("@idHolograma", txtidHolograma.Text)
                    If txtObservaciones.Text.Trim().Length > 0 Then
                        cmd.Parameters.AddWithValue("@Observaciones", txtObservaciones.Text.Trim())
                    End If
                    If txtFolioDanado.Text.Trim().Length > 0 Then
                        cmd.Parameters.AddWithValue("@FolioDanado", txtFolioDanado.Text.Trim())
                    End If
                    Using da As New SqlDataAdapter(cmd)
                        da.Fill(dtResultado)
                    End Using
                End Using

                ' These column names must match the SELECT list, or Columns(...) returns Nothing
                ' and the error goes to the Catch below.
                dgHologramasDanados.DataSource = dtResultado
                dgHologramasDanados.Columns("idHologramaDanado").Visible = False
                dgHologramasDanados.Columns("idHolograma").Visible = False
                dgHologramasDanados.Columns("Observaciones").Width = 350
                dgHologramasDanados.Columns("FolioDanado").Width = 120
                dgHologramasDanados.ClearSelection()

                StrSql = Nothing
            Catch ex As Exception
                datos.ShowErrorMessage(ex.Message, DatosEmpresa.Nombre)
            Finally
                ' Runs in Finally, so the cursor is restored even when the query fails.
                Me.btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using

    End Sub

    Private Sub txtFolioDanado_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFolioDanado.KeyPress
        SoloEnterosPositivos(sender, e)
    End Sub
End Class
