' Maintains the company's invoice concept records in a rounded Telerik form: a grid lists rows
' from FacturasConstConceptos, and selecting a row copies its values into the edit controls
' through the hsFields map. The strOptType field decides how Save behaves, empty meaning insert
' and "U" meaning update, and the grid handlers, Clear, Save and Delete move it between those
' states. The HuboCambios flag is raised only when the description text changes. It is cleared
' after a load, a row selection, a successful save, a clear or a delete, so Close asks for
' confirmation only while a description edit is pending. Load must run first, since it fills
' hsFields before any handler uses it.
Imports System.Data.SqlClient
Imports System.Text
Imports ClassDatos

Public Class frmFacturaConstConceptos
    Inherits Telerik.WinControls.UI.ShapedForm

    Protected strTableName As String = String.Empty
    Protected strOptType As String = String.Empty
    ''' <summary>
    ''' Maps each edit control name to a string array whose first element is the table column it
    ''' shows; the other two codes are passed along with it to the datos helpers.
    ''' </summary>
    Protected hsFields As Generic.Dictionary(Of String, String()) = New Generic.Dictionary(Of String, String())()
    Public HuboCambios As Boolean

    Public Sub New()
        MyBase.New()
        'set form shape
        Me.Shape = New Telerik.WinControls.RoundRectShape(12)
        'custom border style
        Me.BorderColor = Color.Gray
        Me.BorderWidth = 2
        InitializeComponent()
    End Sub

    Private Sub frmTipoProducto_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
        btnExport.Enabled = DatosUsuario.ExportarExcel
        strTableName = "FacturasConstConceptos"
        ' Clearing first means a repeated Load does not throw on duplicate keys from
        ' Dictionary.Add.
        hsFields.Clear()
        hsFields.Add("txtidFacturaConstConcepto", New String() {"idFacturaConstConcepto", "KA", "N"})
        hsFields.Add("txtIdentificadorConcepto", New String() {"IdentificadorConcepto", "M", "V"})
        hsFields.Add("txtDescripcion", New String() {"Descripcion", "M", "V"})
        hsFields.Add("txtidEmpresa", New String() {"idEmpresa", "M", "V"})

        ' Runs the initial search with whatever the description box holds, normally empty so no
        ' filter applies; the flag is reset afterwards so the form opens without pending changes.
        btnBuscar.PerformClick()
        HuboCambios = False
    End Sub

    Private Sub dgTipoProducto_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgConcepto.CellClick
        Try
            If dgConcepto.RowCount > 0 Then
                ' Copies the selected row into the controls listed in hsFields and switches Save
                ' to update mode; the flag is cleared afterwards because filling txtDescripcion
                ' can raise its TextChanged handler.
                datos.FillControlsOnSelectRow(sender, hsFields, Me)
                strOptType = "U"
                HuboCambios = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dgTipoProducto_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgConcepto.KeyUp
        Try
            If CType(sender, DataGridView).RowCount > 0 Then
                ' Only navigation keys reload the controls, matching CellClick; other keys pressed
                ' in the grid leave the edit fields alone.
                Select Case e.KeyValue
                    Case Keys.Up, Keys.Down, Keys.Enter, Keys.PageUp, Keys.PageDown
                        datos.FillControlsOnSelectRow(sender, hsFields, Me)
                        strOptType = "U"
                        HuboCambios = False
                End Select
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As System.EventArgs) Handles btnBuscar.Click
        Using cnn As New SqlConnection(StringConection)
            Try
                btnBuscar.Cursor = Cursors.WaitCursor
                Dim sql As New StringBuilder

                sql.Append("SELECT idFacturaConstConcepto,idEmpresa,IdentificadorConcepto,Descripcion ")
                sql.Append("FROM FacturasConstConceptos   ")

                ' The description box doubles as the search filter: a non-empty value becomes a
                ' LIKE pattern with single quotes doubled, so O'Brien is sent as '%O''Brien%'.
                If txtDescripcion.Text.Trim.Length > 0 Then
                    sql.Append(" WHERE Descripcion like '%")
                    sql.Append(txtDescripcion.Text.Trim.Replace("'", "''")).Append("%' ")
                End If
                sql.Append(" ORDER BY Descripcion")
                dgConcepto.DataSource = datos.LoadDataSet(sql.ToString(), cnn)

                ' Column settings are applied after binding because the columns come from the
                ' result set; a missing column would throw and land in the Catch.
                dgConcepto.Columns("Descripcion").HeaderText = "Concepto"
                dgConcepto.Columns("idFacturaConstConcepto").Visible = False
                dgConcepto.Columns("idEmpresa").Visible = False
                dgConcepto.Columns("Descripcion").Width = 350

                dgConcepto.ClearSelection()
                sql = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Restores the hand cursor even when the query fails.
                btnBuscar.Cursor = Cursors.Hand
            End Try
        End Using
    End Sub

    Private Sub btnLimpiar_Click(sender As System.Object, e As System.EventArgs) Handles btnLimpiar.Click
        ' Puts Save back into insert mode and writes the company id back into its control, which
        ' the next insert reads as the idEmpresa column.
        datos.AddItem(dgConcepto, hsFields, Me)
        strOptType = String.Empty
        HuboCambios = False
        txtidEmpresa.Text = DatosEmpresa.idEmpresa
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        Try
            Using cnn As New SqlConnection(StringConection)
                ' Both branches validate first and refresh the grid after writing; the refresh
                ' leaves strOptType unchanged, so after an insert Save stays in insert mode until
                ' a row is selected.
                If String.IsNullOrEmpty(strOptType) Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        ' A new record gets "0" in the key control before CreateItem is called.
                        txtidFacturaConstConcepto.Text = "0"
                        datos.CreateItem(hsFields, strTableName, Me, cnn)
                        btnBuscar.PerformClick()
                        HuboCambios = False
                    End If
                ElseIf strOptType = "U" Then
                    If datos.ValidateInfo(hsFields, Me, String.Empty, DatosEmpresa.Nombre) Then
                        datos.UpdateItem(dgConcepto, hsFields, strTableName, Me, cnn, DatosEmpresa.Nombre)
                        btnBuscar.PerformClick()
                        HuboCambios = False
                    End If
                End If
            End Using
        Catch ex As Exception
            ' A database error whose message mentions the idx_Concepto index is shown as a
            ' duplicate concept warning; any other error shows its raw message.
            If InStr(ex.Message, "idx_Concepto") > 0 Then
                datos.ShowErrorMessage("Concepto existe.", DatosEmpresa.Nombre)
            Else
                MessageBox.Show(ex.Message, DatosEmpresa.Nombre, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As System.EventArgs) Handles btnEliminar.Click
        Using cnn As New SqlConnection(StringConection)
            Dim rowAffected As Integer

            rowAffected = datos.DeleteItem(dgConcepto, hsFields, strTableName, cnn, DatosEmpresa.Nombre)
            ' Insert mode is restored only when exactly one row was deleted and the grid is left
            ' empty; otherwise Save keeps its current mode.
            If rowAffected = 1 And dgConcepto.RowCount = 0 Then
                strOptType = String.Empty
            End If
        End Using
        HuboCambios = False
    End Sub

    Private Sub btnExport_Click(sender As System.Object, e As System.EventArgs) Handles btnExport.Click
        ExportToXML(dgConcepto)
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As System.EventArgs) Handles btnCerrar.Click
        If HuboCambios Then
            ' Chr(13) breaks the prompt into two lines; answering No keeps the form open with the
            ' edits intact.
            If MessageBox.Show("Existen cambios sin guardar." & Chr(13) & "¿Seguro desea salir y perder los cambios?", "Salir", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub txtDescripcion_TextChanged(sender As Object, e As System.EventArgs) Handles txtDescripcion.TextChanged
        ' Only this control sets the flag, so edits to the identifier alone do not trigger the
        ' close prompt.
        HuboCambios = True
    End Sub

End Class
